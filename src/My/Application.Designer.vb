Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Gold__DriveSpace_3.Form1
        End Sub

    End Class

End Namespace
