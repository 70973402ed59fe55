'Form2: ContextMenuStrip1 の表示スタイルはオプション (Dialog3) が設定する
Public Class Form2
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip

    Public Sub New()
        Me.components = New System.ComponentModel.Container
        ' Creating the menu strip inside components means disposing that container also disposes
        ' the menu.
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        ' Setting it as the form's ContextMenuStrip makes it appear on a right-click anywhere on
        ' the form.
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Name = "Form2"
    End Sub
End Class
