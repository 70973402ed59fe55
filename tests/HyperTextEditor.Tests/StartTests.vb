<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Sub MainWindowOpensUntitledWithImagesAndSavedSize()
        UI.Run(Sub(f)
                   Assert.Equal("HyperTextEditor - [無題]", f.Text)
                   Assert.NotNull(f.ToolStripButton1.Image)
                   Assert.NotNull(f.Icon)
                   ' The client size must equal the saved FormSize1 setting, so the window opens
                   ' at the size kept in the settings.
                   Assert.Equal(HyperTextEditor.My.MySettings.Default.FormSize1, f.ClientSize)
                   Assert.True(f.MenuStrip1.Visible And f.ToolStrip1.Visible And f.StatusStrip1.Visible)
               End Sub)
    End Sub
End Class
