Namespace My
    ' The Visual Basic application framework: the compiler supplies Main, which runs this.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.Colors.FrmPrincipale()
        End Sub
    End Class
End Namespace
