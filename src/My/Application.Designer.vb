Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Halo_2_Emblem_Generator.EmblemGenerator
        End Sub
    End Class
End Namespace
