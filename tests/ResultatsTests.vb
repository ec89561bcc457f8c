Public Class ResultatsTests
    <Fact>
    Public Sub SaveAppendsOneRecordADayAndShowsIt()
        Run(Sub(folder)
                Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
                Dim form = Open(folder, "Paul")
                Play(form)
                Click(form.sauvresult)
                Dim record = File.ReadAllLines(Path.Combine(folder, "Paul.ini")).Single().Split("|"c)
                Assert.Equal({Date.Now.ToLongDateString, "Paul", "Multiplications", "50 %"}, record.Take(4))
                Assert.Equal(form.chrono.Text, "temps écoulé : " & record(4))
                Assert.Equal("0", record(5))
                Assert.True(Forms.resultats.Visible)
                Assert.Equal(record, Forms.resultats.ListView1.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text))
                Dim messages = CloseMessages()
                Click(form.sauvresult)
                Assert.StartsWith("Tu as deja fait un test aujourd hui.", messages.Single())
                Assert.Single(File.ReadAllLines(Path.Combine(folder, "Paul.ini")))
            End Sub)
    End Sub

    <Fact>
    Public Sub DetailsListsThePupilsRecordsEachTimeItIsShown()
        Run(Sub(folder)
                Dim form = Open(folder, "Marie")
                Click(form.details)
                Assert.Empty(Forms.resultats.ListView1.Items)
                File.WriteAllLines(Path.Combine(folder, "Paul.ini"), {"lundi|Paul|Additions|48 %|01 min 10 s|2", "mardi|Paul|Divisions|50 %|55 s|0"})
                Click(form.retouraccueil)
                form = Open(folder, "Paul")
                Click(form.details)
                Dim rows = Forms.resultats.ListView1.Items.Cast(Of ListViewItem).ToList()
                Assert.Equal(2, rows.Count)
                Assert.Equal({"mardi", "Paul", "Divisions", "50 %", "55 s", "0"}, rows(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text))
            End Sub)
    End Sub
End Class
