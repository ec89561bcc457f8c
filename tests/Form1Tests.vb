''' <summary>
''' Drives the exercise window of an account opened with Open. It checks how the operation boxes and
''' the table boxes exclude each other, and how depart, answers sent with Enter and arreter change
''' the question, counters and chrono. It also checks what the results tab and the chart show after
''' the fiftieth answer. Wait lets the chrono's ticks run on the test thread, and CloseMessages is
''' started before any action whose message box is expected.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub OperationBoxesActAsOneGroupAndSetTheTitle()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                ' A newly opened account starts on multiplications, and the window title always
                ' follows the checked operation.
                Assert.Equal("Multiplications", form.Text)
                ' Checking one operation box unchecks the previous one, like radio buttons, and
                ' switches which sign label is visible.
                form.Additions.Checked = True
                Assert.Equal("Additions", form.Text)
                Assert.False(form.multiplications.Checked)
                Assert.True(form.signeplus.Visible)
                Assert.False(form.signemulti.Visible)
                form.Soustractions.Checked = True
                Assert.Equal("Soustractions", form.Text)
                Assert.False(form.Additions.Checked)
                form.Aléatoires.Checked = True
                Assert.Equal("Aléatoires", form.Text)
                Assert.False(form.Soustractions.Checked)
                form.Divisions.Checked = True
                Assert.Equal("Divisions", form.Text)
                Assert.False(form.Aléatoires.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub OneTrainingTableOrOneRangeIsChecked()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                form.table7.Checked = True
                Assert.False(form.table12.Checked)
                form.table3.Checked = True
                Assert.False(form.table7.Checked)
                form.table13.Checked = True
                Assert.False(form.table3.Checked)
                form.table14.Checked = True
                Assert.False(form.table13.Checked)
                ' The tables sit in containers inside GroupBox2. Collecting the checked boxes
                ' across all of them must leave exactly table14, so ranges such as table13 and
                ' table14 share the one-choice rule with single tables.
                Assert.Equal({"table14"}, form.GroupBox2.Controls.Cast(Of Control).SelectMany(Function(g) g.Controls.Cast(Of CheckBox)).Where(Function(t) t.Checked).Select(Function(t) t.Name))
            End Sub)
    End Sub

    <Fact>
    Public Sub TableZeroAndDivisionsRefuseEachOther()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                form.table0.Checked = True
                form.Divisions.Checked = True
                ' With table 0 chosen, checking Divisions is undone and multiplications stays
                ' checked, because dividing by 0 is refused.
                Assert.False(form.Divisions.Checked)
                Assert.True(form.multiplications.Checked)
                form.table1.Checked = True
                form.Divisions.Checked = True
                Dim messages = CloseMessages()
                form.table0.Checked = True
                ' Distinct is used because the refusal text may be gathered more than once. The
                ' box must also be unchecked again, leaving table1 and Divisions as they were.
                Assert.Equal({"Impossible avec les divisions"}, messages.Distinct())
                Assert.False(form.table0.Checked)
                Assert.True(form.table1.Checked)
                Assert.Equal("Divisions", form.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DepartStartsTheClockAndAsksAQuestionOfTheTable()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                form.table7.Checked = True
                Click(form.depart)
                Assert.True(form.resultuser.Enabled)
                Assert.True(form.arreter.Visible)
                Assert.Equal("7", form.c2.Text)
                ' For table 7, c2 holds the table and c1 is drawn from 0 to 11, while resultat
                ' already holds the product that the answer is compared with.
                Assert.InRange(CInt(form.c1.Text), 0, 11)
                Assert.Equal(CStr(CInt(form.c1.Text) * 7), form.resultat.Text)
                Wait(2500)
                ' After 2.5 s of handled ticks the chrono must read 1 or 2 seconds, which allows
                ' for the timer's drift.
                Assert.Matches("^temps écoulé : 0[12] s$", form.chrono.Text)
                Click(form.arreter)
            End Sub)
    End Sub

    <Fact>
    Public Sub AleatoiresDrawsEachQuestionsOperation()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                Dim operations As New HashSet(Of String)
                For i = 1 To 40
                    ' Every other question is the first one after Aléatoires is checked and Départ.
                    If i Mod 2 = 1 Then
                        form.multiplications.Checked = True
                        form.Aléatoires.Checked = True
                        Click(form.depart)
                    End If
                    Dim a = CInt(form.c1.Text), b = CInt(form.c2.Text)
                    ' Division is integer division, and a divisor of 0 is taken to give 0; for
                    ' example, 17 and 5 give 3.
                    Dim expected = If(form.Text = "Additions", a + b, If(form.Text = "Soustractions", a - b, If(form.Text = "Multiplications", a * b, If(b = 0, 0, a \ b))))
                    Assert.Equal(CStr(expected), form.resultat.Text)
                    ' Subtractions must never give a negative answer, so the first operand must
                    ' exceed the second.
                    Assert.True(form.Text <> "Soustractions" Or a > b)
                    operations.Add(form.Text)
                    Answer(form, form.resultat.Text)
                Next
                Click(form.arreter)
                Assert.Equal(4, operations.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnswersCountErrorsAndTheFiftiethEndsOnTheResultsTab()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                Dim messages = CloseMessages()
                ' One wrong answer on table 11 and one on table 1 before the main run make them
                ' appear, in that order, in the revision message at the end.
                For Each table In {form.table11, form.table1}
                    table.Checked = True
                    Click(form.depart)
                    Answer(form, "999")
                    Click(form.arreter)
                Next
                messages.Clear()
                form.table7.Checked = True
                Click(form.depart)
                ' An empty answer is ignored: the counter stays at its idle "0/100" and becomes
                ' "1/50" only after the first real answer.
                Answer(form, "")
                Assert.Equal("0/100", form.decompte.Text)
                Answer(form, form.resultat.Text)
                Assert.Equal("1/50", form.decompte.Text)
                Dim question = form.c1.Text & " x " & form.c2.Text & " = " & form.resultat.Text
                Answer(form, "999")
                ' A wrong answer shows the question with its right result, with two spaces after
                ' the colon, and raises the error count.
                Assert.Equal("Erreur :  " & question, messages.Single())
                Assert.Equal("1", form.erreur.Text)
                Assert.Equal("2/50", form.decompte.Text)
                ' The pause lets the chrono show a time before the last answers, so the speed text
                ' names a duration.
                Wait(1500)
                For i = 3 To 50
                    Answer(form, form.resultat.Text)
                Next
                ' The fiftieth answer must end the test by itself: input is disabled and the
                ' results tab is selected.
                Assert.Same(form.TabPage3, form.TabControl1.SelectedTab)
                Assert.False(form.resultuser.Enabled)
                Assert.Equal("Tu as fait 1 erreur(s) !", form.nbreerreur.Text)
                Assert.Matches("^Tu as mis .+ secondes\.$", form.nbrevitesse.Text)
                Assert.Equal("Tu as eu 49 bonne(s) réponse(s)", form.nbrebonnereponse.Text)
                ' The chart point holds the number of right answers: 49 here after one error, and
                ' 50 in a run with none.
                Assert.Equal(49.0, form.Chart1.Series("Paul").Points.Single().YValue)
                ' The revision message lists every table with an error across runs, in the order
                ' they happened, each after " / ".
                Assert.Equal("Tu dois reviser les tables de :  / 11 / 1 / 7", messages.Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub EachPupilsScoreGoesToItsOwnSeries()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                Play(form)
                Click(form.retouraccueil)
                form = Open(folder, "Marie")
                Play(form)
                ' Each pupil's score goes in a series named after them, and Paul's point is still
                ' there after Marie plays.
                Assert.Equal(50.0, form.Chart1.Series("Paul").Points.Single().YValue)
                Assert.Equal(50.0, form.Chart1.Series("Marie").Points.Single().YValue)
            End Sub)
    End Sub

    <Fact>
    Public Sub ArreterStopsAndResetsTheTest()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                Click(form.depart)
                Answer(form, form.resultat.Text)
                Click(form.arreter)
                Assert.True(form.depart.Visible)
                Assert.False(form.resultuser.Enabled)
                ' Stopping resets the counter to "0/100" and c1 to 0. The chrono text must not
                ' change during the 1.5 s wait, which shows its timer has stopped.
                Assert.Equal("0/100", form.decompte.Text)
                Assert.Equal("0", form.c1.Text)
                Dim shown = form.chrono.Text
                Wait(1500)
                Assert.Equal(shown, form.chrono.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RetourAndClosingShowTheHomeWindowAgain()
        Run(Sub(folder)
                Dim form = Open(folder, "Paul")
                Click(form.retouraccueil)
                Assert.True(Forms.Accueil.Visible)
                Assert.False(form.Visible)
                form = Open(folder, "Paul")
                Assert.False(Forms.Accueil.Visible)
                ' Closing Form1, not only the return button, must show the home window again.
                form.Close()
                Assert.True(Forms.Accueil.Visible)
            End Sub)
    End Sub
End Class
