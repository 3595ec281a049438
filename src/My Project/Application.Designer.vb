Namespace My

    ''' <summary>
    ''' The compiler's My template supplies Main for MyType WindowsForms; it runs this
    ''' application, whose main form is the genMyFont window.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.genMyFont.genMyFont
        End Sub
    End Class
End Namespace
