Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Vegas_Video_Keno.frmMainBoard
        End Sub

    End Class

End Namespace
