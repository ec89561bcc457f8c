Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Calcul_mental_Lorvotia.Accueil
        End Sub
    End Class
End Namespace
