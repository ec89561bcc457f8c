Public Class resultats
    ''' <summary>
    ''' The folder of the other forms, with one file per student.
    ''' </summary>
    Private F As String = My.Application.GetEnvironmentVariable("UserProfile") & "\AppData\local\Lorvotia\CMN\"
    ''' <summary>
    ''' Reads the records of the student shown in Form1 each time the window is shown, so a result
    ''' saved while it is open appears. One row per line: date|student|mode|score %|time|errors.
    ''' </summary>
    Public Shadows Sub Show()
        ListView1.Items.Clear()
        For Each ligne As String In IO.File.ReadAllLines(F & Form1.eleve.Text & ".ini")
            If ligne <> "" Then ListView1.Items.Add(New ListViewItem(ligne.Split("|"c)))
        Next
        MyBase.Show()
    End Sub
End Class
