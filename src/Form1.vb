''' <summary>
''' Runs a timed drill of 50 arithmetic questions: the child picks an operation and a table with
''' checkboxes, presses depart, and types each answer into resultuser. Each question is built in a
''' fixed order: alleatoire2 draws the second operand c2, alleatoire1 draws c1 (from c2 for
''' subtraction and division), then gestiontable puts the expected answer into resultat by whichever
''' sign picture is visible. The form's title text is the current operation and the drawing methods
''' read it, so the checkbox handlers and chooseImg must set it before operands are drawn. The
''' decompte label holds the question counter as "n/50". At "50/50" the session stops, a bar is
''' plotted for the pupil, and sauvresult can append one line per day to that pupil's file.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Draws both operands; alleatoire1 and alleatoire2 share this one generator.
    ''' </summary>
    Private random As New Random()
    Dim chiffrealeatoire1 As Integer
    Private random2 As New Random()
    Dim chiffrealeatoire2 As Integer
    ''' <summary>
    ''' Holds the built first operand in the division and subtraction branches before it is written
    ''' to c1.
    ''' </summary>
    Private divprov As Integer
    Private intPic As Integer
    Private pickedImg As New List(Of Integer)
    ''' <summary>
    ''' Draws the first operand c1 for the range set by table12, table13 or table14, or else for the
    ''' table checked in GroupBox3. It reads c2, so alleatoire2 must run first. For division c1 = c2
    ''' × k and for subtraction c1 = c2 + k with k of at least 1, so the answer is k and is never
    ''' negative. Otherwise c1 is drawn on its own. The upper bound of Next is exclusive: Next(1,
    ''' 12) gives 1 to 11. Any error is swallowed by the empty Catch at the end.
    ''' </summary>
    Public Function alleatoire1()
        Try
            If table12.Checked = True Then
                If Text = "Divisions" Then
                    chiffrealeatoire1 = random.Next(1, 12)
                    ' c1 is an exact multiple of c2, so the quotient is the whole number k: c2 = 7
                    ' and k = 3 give 21 : 7 = 3. alleatoire2 draws no 0 divisor here.
                    divprov = Val(c2.Text) * chiffrealeatoire1
                    c1.Text = divprov
                ElseIf Text = "Soustractions" Then
                    ' Subtraction example: c2 = 5 and k = 4 give c1 = 9, and 9 - 5 = 4.
                    chiffrealeatoire1 = random.Next(1, 12)
                    divprov = Val(c2.Text) + chiffrealeatoire1
                    c1.Text = divprov

                Else
                    ' Additions and multiplications draw c1 from 0 to 11 without looking at c2.
                    chiffrealeatoire1 = random.Next(0, 12)
                    c1.Text = chiffrealeatoire1
                End If
            ElseIf table13.Checked = True Then
                If Text = "Divisions" Then
                    chiffrealeatoire1 = random.Next(1, 16)
                    divprov = Val(c2.Text) * chiffrealeatoire1
                    c1.Text = divprov
                ElseIf Text = "Soustractions" Then
                    chiffrealeatoire1 = random.Next(1, 16)
                    divprov = Val(c2.Text) + chiffrealeatoire1
                    c1.Text = divprov

                Else
                    chiffrealeatoire1 = random.Next(0, 16)
                    c1.Text = chiffrealeatoire1
                End If

            ElseIf table14.Checked = True Then
                If Text = "Divisions" Then
                    ' With table14, quotients run from 1 to 100, while subtraction here keeps
                    ' steps of 1 to 15.
                    chiffrealeatoire1 = random.Next(1, 101)
                    divprov = Val(c2.Text) * chiffrealeatoire1
                    c1.Text = divprov

                ElseIf Text = "Soustractions" Then
                    chiffrealeatoire1 = random.Next(1, 16)
                    divprov = Val(c2.Text) + chiffrealeatoire1
                    c1.Text = divprov

                Else
                    chiffrealeatoire1 = random.Next(0, 101)
                    c1.Text = chiffrealeatoire1
                End If
            Else
                ' With a single table, Text picks the branch. For subtraction and division each
                ' pass over a GroupBox3 control redraws c1, so the last draw stands. For the other
                ' operations c1 changes only when a checked box is visited, and it keeps its old
                ' value if none is checked.
                For Each t In GroupBox3.Controls
                    If Text = "Soustractions" Then
                        chiffrealeatoire1 = random.Next(1, 12)
                        divprov = Val(c2.Text) + chiffrealeatoire1
                        c1.Text = divprov

                    ElseIf Text = "Divisions" Then
                        chiffrealeatoire1 = random.Next(1, 12)
                        divprov = Val(c2.Text) * chiffrealeatoire1
                        c1.Text = divprov

                    ElseIf t.CheckState = CheckState.Checked Then
                        chiffrealeatoire1 = random.Next(0, 12)
                        c1.Text = chiffrealeatoire1
                    End If
                Next t
            End If

            ' Both numbers are re-centred after their text changes so each stays over its picture.
            Call c1_Resize()
            Call c2_Resize()

        Catch : End Try

    End Function
    ''' <summary>
    ''' Draws c2. Division draws from 1 so the divisor is never 0; the other operations start at 0.
    ''' table12 gives 0 to 11 (1 to 11 for division), table13 gives 0 to 15, and table14 gives 0 to
    ''' 100. With a GroupBox3 table checked, c2 is that table's number cut from the box name, so
    ''' "table7" gives 7. If no box there is checked, c2 keeps its value.
    ''' </summary>
    Public Function alleatoire2()
        Try
            If table12.Checked = True Then
                chiffrealeatoire2 = random.Next(If(Text = "Divisions", 1, 0), 12)
                c2.Text = chiffrealeatoire2
            ElseIf table13.Checked = True Then
                chiffrealeatoire2 = random.Next(If(Text = "Divisions", 1, 0), 16)
                c2.Text = chiffrealeatoire2
            ElseIf table14.Checked = True Then
                chiffrealeatoire2 = random.Next(If(Text = "Divisions", 1, 0), 101)
                c2.Text = chiffrealeatoire2
            Else

                For Each t As CheckBox In GroupBox3.Controls
                    If t.CheckState = CheckState.Checked Then
                        c2.Text = t.Name.Replace("table", "")
                    End If
                Next t
            End If
            Call c1_Resize()
            Call c2_Resize()
        Catch : End Try

    End Function

    ''' <summary>
    ''' Picks an operation at random for the Aléatoires mode. An index below ImageList1's image
    ''' count is drawn, shown in TextBox1 and compared as text. Indexes 0 to 3 set the title, the
    ''' visible sign picture and signal, then compute resultat from the current c1 and c2; any other
    ''' index changes nothing. Callers then draw new operands and call gestiontable, which
    ''' recomputes resultat through the sign that is now visible.
    ''' </summary>
    Private Function chooseImg()
        Dim randomNum As Integer
        Try
            Dim rndGen As New Random
            randomNum = rndGen.Next(0, ImageList1.Images.Count)
            TextBox1.Text = randomNum
            If TextBox1.Text = "0" Then
                signedivise.Visible = True
                signal.Text = ":"
                Me.Text = "Divisions"
                signemoins.Visible = False
                signeplus.Visible = False
                signemulti.Visible = False
                Call division()
            ElseIf TextBox1.Text = "1" Then
                signedivise.Visible = False
                signemoins.Visible = True
                signal.Text = "-"
                Me.Text = "Soustractions"
                signeplus.Visible = False
                signemulti.Visible = False

                Call soustraction()
            ElseIf TextBox1.Text = "2" Then
                signedivise.Visible = False
                signemoins.Visible = False
                signeplus.Visible = True
                signal.Text = "+"
                Me.Text = "Additions"
                signemulti.Visible = False
                Call addition()
            ElseIf TextBox1.Text = "3" Then
                signedivise.Visible = False
                signemoins.Visible = False
                signeplus.Visible = False
                signemulti.Visible = True
                signal.Text = "x"
                Me.Text = "Multiplications"
                Call multiplication()
            End If

        Catch : End Try
    End Function
    ''' <summary>
    ''' Centres c1 over PictureBox2 with integer halves: a picture at 100 that is 80 wide and a
    ''' label 20 wide give 100 + 40 - 10 = 130.
    ''' </summary>
    Private Sub c1_Resize()
        c1.Left = PictureBox2.Left + PictureBox2.Width \ 2 - c1.Width \ 2
    End Sub

    Private Sub c2_Resize()
        c2.Left = PictureBox3.Left + PictureBox3.Width \ 2 - c2.Width \ 2
    End Sub
    ''' <summary>
    ''' Places eleve 8 pixels from TabPage1's right edge and centres four buttons in their parents.
    ''' If multiplications starts checked, the title and sign pictures are set to match it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        eleve.Left = TabPage1.Width - (eleve.Width + 8)
        maj.Left = maj.Parent.Width \ 2 - maj.Width \ 2
        retouraccueil.Left = retouraccueil.Parent.Width \ 2 - retouraccueil.Width \ 2
        sauvresult.Left = sauvresult.Parent.Width \ 2 - sauvresult.Width \ 2
        details.Left = details.Parent.Width \ 2 - details.Width \ 2
        If multiplications.Checked = True Then
            Me.Text = "Multiplications"
            signemulti.Visible = True
            signeplus.Visible = False
            signemoins.Visible = False
            signedivise.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Closing this form shows Accueil again.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Accueil.Show()
    End Sub
    ''' <summary>
    ''' Judges an answer only on Enter with a non-empty box. The typed text is compared as text with
    ''' resultat, so the match depends on resultat showing a whole number; for division the operand
    ''' draws arrange this by making c1 a multiple of c2. A right answer advances both decompte and
    ''' compte. A wrong answer shows the correct sum, counts an error, records c2 in RichTextBox1,
    ''' and still moves on to a new question. The outer Catch swallows any error.
    ''' </summary>
    Private Sub resultuser_KeyDown(sender As Object, e As KeyEventArgs) Handles resultuser.KeyDown
        Try
            Dim tot As Integer
            Dim err As Integer
            Dim pas As Integer
            decompte.Visible = True
            If e.KeyCode = Keys.Enter Then
                If resultuser.Text = "" Then
                    Exit Sub
                End If
                If resultuser.Text = resultat.Text Then
                    e.SuppressKeyPress = True
                    resultuser.Text = ""
                    ' In Aléatoires mode the operation is redrawn first, so the operands drawn
                    ' next fit it.
                    If Aléatoires.Checked = True Then Call chooseImg()
                    Call alleatoire2()
                    Call alleatoire1()
                    Call gestiontable()
                    ' Val reads only the leading number of the counter, so "7/50" gives 7 and the
                    ' text becomes "8/50"; the "0/100" set at start reads as 0.
                    tot = Val(decompte.Text) + 1
                    decompte.Text = tot & "/50"
                    compte.Text = tot
                Else
                    resultuser.ForeColor = Color.Red
                    nombrederreur.Visible = True
                    MsgBox("Erreur :  " & c1.Text & " " & signal.Text & " " & c2.Text & " = " & resultat.Text)
                    resultuser.ForeColor = Color.Red
                    ' Each table in the list follows " / ", so a table is added only if it is not
                    ' listed yet.
                    If Not (RichTextBox1.Text & " /").Contains(" / " & c2.Text & " /") Then
                        RichTextBox1.Text = RichTextBox1.Text & " / " & c2.Text
                    End If
                    ' erreur holds the error count as text and is read back with Val.
                    err = Val(erreur.Text) + 1
                    erreur.Text = err
                    erreur.Visible = True
                    resultuser.Text = ""
                    Call alleatoire2()
                    Call alleatoire1()
                    Call gestiontable()
                    ' A wrong answer still uses up one of the 50 questions, but compte is updated
                    ' only on right answers.
                    pas = Val(decompte.Text) + 1
                    decompte.Text = pas & "/50"
                End If
                ' After the 50th question, input is disabled, the timer stops and both operands
                ' are reset to 0.
                If decompte.Text = "50/50" Then
                    depart.Visible = True
                    arreter.Visible = False
                    resultuser.Enabled = False
                    TChrono.Stop()
                    c1.Text = "0"
                    c2.Text = "0"
                    resultuser.Text = "-----"
                    Try
                        ' Adding a series whose name already exists raises an error, so a repeat
                        ' test under the same pupil name reuses the existing series.
                        Chart1.Series.Add(eleve.Text)
                    Catch
                    End Try


                    Chart1.BackColor = Color.Blue
                    Chart1.BackSecondaryColor = Color.Yellow
                    Chart1.BackGradientStyle = DataVisualization.Charting.GradientStyle.DiagonalRight
                    Chart1.BorderColor = Color.Blue
                    Chart1.BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
                    Chart1.BorderWidth = 3

                    Chart1.Palette = DataVisualization.Charting.ChartColorPalette.Fire


                    ' The cylinder style is applied to every series, including those from earlier
                    ' tests.
                    For Each serie In Chart1.Series
                        serie.CustomProperties = "DrawingStyle=cylinder"
                    Next

                    Chart1.ChartAreas(0).AxisY.Maximum = 50
                    ' The bar's height is questions minus errors, for example 50 - 4 = 46. It is
                    ' labelled with today's long date.
                    Chart1.Series(eleve.Text).Points.AddXY(Date.Now.ToLongDateString, CDbl(decompte.Text.Replace("/50", "")) - Val(erreur.Text))
                    Chart1.Series(eleve.Text).Label = "#VAL{N0}"
                    Chart1.Series(eleve.Text).LabelForeColor = Color.Red

                    Me.TabControl1.SelectedTab = Me.TabPage3
                    nbreerreur.Text = "Tu as fait " & erreur.Text & " erreur(s) !"
                    ' chrono reads like "temps écoulé : 02 min 05 s". Removing the prefix and
                    ' appending "econdes." turns the trailing " s" into "secondes.".
                    nbrevitesse.Text = "Tu as mis" & chrono.Text.Replace("temps écoulé :", "") & "econdes."
                    nbrebonnereponse.Text = "Tu as eu " & Val(decompte.Text.Replace("/50", "")) - Val(erreur.Text) & " bonne(s) réponse(s)"
                    ' Each wrong answer put a " / " into RichTextBox1, so this lists the tables to
                    ' revise.
                    If RichTextBox1.Text.Contains("/") Then
                        MsgBox("Tu dois reviser les tables de : " & RichTextBox1.Text)
                    End If

                End If
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' depart_Click creates a new instance at every start; arreter_Click and the 50th answer stop
    ''' it.
    ''' </summary>
    Friend WithEvents TChrono As System.Timers.Timer
    ''' <summary>
    ''' The form is the timer's SynchronizingObject, so Elapsed and this method run on the form's
    ''' thread.
    ''' </summary>
    Private Sub DisplayTime()
        CheckForIllegalCrossThreadCalls = False
        Dim TimeStr As String
        TimeStr = temps.ToString
        ' A TimeSpan prints as hh:mm:ss, and removing "00:" drops a zero hour. So 00:02:05 becomes
        ' "02 min 05 s", and 00:00:05, with both hour and minute zero, becomes "05 s".
        chrono.Text = "temps écoulé : " + TimeStr.Replace("00:", "").Replace(":", " min ") + " s"
        ' Keeps chrono flush with TabPage1's right edge as its text changes.
        chrono.Left = TabPage1.Width - chrono.Width
    End Sub
    ''' <summary>
    ''' Elapsed test time. depart_Click resets it to zero.
    ''' </summary>
    Private temps As TimeSpan
    ''' <summary>
    ''' Each tick adds exactly one second, so the time shown is a count of ticks.
    ''' </summary>
    Private Sub TChrono_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles TChrono.Elapsed
        temps = temps + New TimeSpan(0, 0, 1) ' la seconde s'affiche
        DisplayTime()
    End Sub

    ' --- les checkbox

    Private Sub Additions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Additions.CheckedChanged

        ' The five operation boxes act as one choice: checking one marks it red, sets the title
        ' and sign, and clears the rest. Clearing another box fires that box's handler too, which
        ' does nothing because the box is now unchecked.
        If Additions.Checked Then
            Additions.ForeColor = Color.Red
            Me.Text = "Additions"
            signemulti.Visible = False
            signeplus.Visible = True
            signemoins.Visible = False
            signedivise.Visible = False
            multiplications.Checked = False
            signealeatoires.Visible = False
            multiplications.ForeColor = Color.Black
            Soustractions.Checked = False
            Soustractions.ForeColor = Color.Black
            Divisions.Checked = False
            Divisions.ForeColor = Color.Black
            Aléatoires.Checked = False
            Aléatoires.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Soustractions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soustractions.CheckedChanged

        ' Same pattern for subtraction. The title it sets makes alleatoire1 build c1 as c2 plus a
        ' positive step.
        If Soustractions.Checked Then
            Soustractions.ForeColor = Color.Red
            Me.Text = "Soustractions"
            signemulti.Visible = False
            signeplus.Visible = False
            signemoins.Visible = True
            signedivise.Visible = False
            signealeatoires.Visible = False
            multiplications.Checked = False
            multiplications.ForeColor = Color.Black
            Additions.Checked = False
            Additions.ForeColor = Color.Black
            Divisions.Checked = False
            Divisions.ForeColor = Color.Black
            Aléatoires.Checked = False
            Aléatoires.ForeColor = Color.Black
        End If
    End Sub

    Private Sub multiplications_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiplications.CheckedChanged

        If multiplications.Checked Then
            multiplications.ForeColor = Color.Red
            Me.Text = "Multiplications"
            signemulti.Visible = True
            signeplus.Visible = False
            signemoins.Visible = False
            signedivise.Visible = False
            signealeatoires.Visible = False
            Additions.Checked = False
            Additions.ForeColor = Color.Black
            Soustractions.Checked = False
            Soustractions.ForeColor = Color.Black
            Divisions.Checked = False
            Divisions.ForeColor = Color.Black
            Aléatoires.Checked = False
            Aléatoires.ForeColor = Color.Black
        End If
    End Sub
    Private Sub Divisions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Divisions.CheckedChanged
        ' Division is refused while table0 is checked, since a divisor of 0 has no quotient. The
        ' box is then unchecked and multiplications is checked instead, and the multiplications
        ' handler sets up that mode.
        If Divisions.Checked Then
            If table0.Checked = False Then
                Divisions.ForeColor = Color.Red
                Me.Text = "Divisions"
                signemulti.Visible = False
                signeplus.Visible = False
                signemoins.Visible = False
                signedivise.Visible = True
                signealeatoires.Visible = False
                multiplications.Checked = False
                multiplications.ForeColor = Color.Black
                Additions.Checked = False
                Additions.ForeColor = Color.Black
                Soustractions.Checked = False
                Soustractions.ForeColor = Color.Black
                Aléatoires.Checked = False
                Aléatoires.ForeColor = Color.Black
            Else
                Divisions.Checked = False
                multiplications.Checked = True
            End If
        End If
    End Sub

    Private Sub Aléatoires_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aléatoires.CheckedChanged

        ' Unlike the other boxes, this one leaves every sign hidden and sets the title to
        ' "Aléatoires". chooseImg then picks a real operation at start and after each right
        ' answer.
        If Aléatoires.Checked Then
            Aléatoires.ForeColor = Color.Red
            Me.Text = "Aléatoires"
            signemulti.Visible = False
            signeplus.Visible = False
            signemoins.Visible = False
            signedivise.Visible = False

            multiplications.Checked = False
            multiplications.ForeColor = Color.Black
            Additions.Checked = False
            Additions.ForeColor = Color.Black
            Soustractions.Checked = False
            Soustractions.ForeColor = Color.Black
            Divisions.Checked = False
            Divisions.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Each start creates a new timer ticking about once a second and resets the elapsed time.
    ''' </summary>
    Private Sub depart_Click(sender As Object, e As EventArgs) Handles depart.Click

        ' The counter starts as "0/100"; only its leading number is read, so the first answer
        ' turns it into "1/50".
        decompte.Text = "0/100"
        nombrederreur.Visible = False
        erreur.Text = ""
        chrono.Visible = True
        erreur.Visible = False
        ' erreur ends as 0, so Val reads a number when errors are added.
        erreur.Text = 0
        resultuser.Enabled = True
        depart.Visible = False
        resultuser.Text = ""
        arreter.Visible = True
        resultuser.Focus()
        TChrono = New System.Timers.Timer
        TChrono.SynchronizingObject = Me
        TChrono.Interval = 999
        TChrono.AutoReset = True
        TChrono.Enabled = True
        temps = New System.TimeSpan(0, 0, 0)
        TChrono.Start()
        ' As after a right answer, the operation is drawn before the operands that depend on it.
        If Aléatoires.Checked = True Then Call chooseImg()
        Call alleatoire2()
        Call alleatoire1()
        Call gestiontable()

    End Sub

    ''' <summary>
    ''' Computes the expected answer from c1 and c2. The visible sign picture decides the operation
    ''' here, not the checkboxes. While the title still reads "Aléatoires", it first picks an
    ''' operation through aleatoires.
    ''' </summary>
    Private Function gestiontable()
        If Text = "Aléatoires" Then Call aleatoires() : Exit Function
        If signemulti.Visible = True Then
            Call multiplication()
        ElseIf signeplus.Visible = True Then
            Call addition()
        ElseIf signemoins.Visible = True Then
            Call soustraction()
        ElseIf signedivise.Visible = True Then
            Call division()
        End If
    End Function

    ''' <summary>
    ''' Stopping mid-test resets the display as the end of a test does, but draws no chart and shows
    ''' no summary. decompte goes back to "0/100".
    ''' </summary>
    Private Sub arreter_Click(sender As Object, e As EventArgs) Handles arreter.Click
        depart.Visible = True
        arreter.Visible = False
        resultuser.Enabled = False
        TChrono.Stop()
        decompte.Text = "0/100"
        decompte.Visible = False
        chrono.Visible = False
        nombrederreur.Visible = False
        erreur.Visible = False
        c1.Text = "0"
        c2.Text = "0"
        resultuser.Text = "-----"
    End Sub

    Private Sub details_Click(sender As Object, e As EventArgs) Handles details.Click
        resultats.Show()
    End Sub

    ''' <summary>
    ''' Makes the table boxes a single choice: the given box turns red, and every other box in
    ''' GroupBox3, plus table12, table13 and table14, is unchecked and turned blue. Unchecking a box
    ''' fires its own handler, which acts only on a checked box.
    ''' </summary>
    Public Function tablecheck(table As CheckBox)
        If table.Checked Then
            table.ForeColor = Color.Red

            For Each t As CheckBox In GroupBox3.Controls
                If t.Name <> table.Name Then
                    t.Checked = False
                    t.ForeColor = Color.MediumBlue
                End If
            Next
            table12.Checked = False
            table12.ForeColor = Color.MediumBlue
            table13.Checked = False
            table13.ForeColor = Color.MediumBlue
            table14.Checked = False
            table14.ForeColor = Color.MediumBlue
        End If
    End Function
    Private Sub table0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table0.CheckedChanged
        ' With division on, table0 is refused and table1 is checked instead; table1's handler then
        ' runs tablecheck.
        If Divisions.Checked Then
            MsgBox("Impossible avec les divisions")
            table0.Checked = False
            table1.Checked = True
        Else

            tablecheck(table0)
        End If
    End Sub

    Private Sub table1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table1.CheckedChanged
        tablecheck(table1)
    End Sub

    Private Sub table2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table2.CheckedChanged
        tablecheck(table2)
    End Sub

    Private Sub table3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table3.CheckedChanged
        tablecheck(table3)
    End Sub

    Private Sub table4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table4.CheckedChanged
        tablecheck(table4)
    End Sub

    Private Sub table5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table5.CheckedChanged
        tablecheck(table5)
    End Sub

    Private Sub table6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table6.CheckedChanged
        tablecheck(table6)
    End Sub

    Private Sub table7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table7.CheckedChanged
        tablecheck(table7)
    End Sub

    Private Sub table8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table8.CheckedChanged
        tablecheck(table8)
    End Sub

    Private Sub table9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table9.CheckedChanged
        tablecheck(table9)
    End Sub

    Private Sub table10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table10.CheckedChanged
        tablecheck(table10)
    End Sub

    Private Sub table11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table11.CheckedChanged
        tablecheck(table11)
    End Sub

    Private Sub table12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table12.CheckedChanged
        ' Mirrors tablecheck for the table12 range. alleatoire1 and alleatoire2 test table12,
        ' table13 and table14 before any GroupBox3 table.
        If table12.Checked Then
            table12.ForeColor = Color.Red

            For Each t As CheckBox In GroupBox3.Controls
                If t.Name <> table12.Name Then
                    t.Checked = False
                    t.ForeColor = Color.MediumBlue
                End If
            Next
            table13.Checked = False
            table13.ForeColor = Color.MediumBlue
            table14.Checked = False
            table14.ForeColor = Color.MediumBlue
        End If
    End Sub

    Private Sub table13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table13.CheckedChanged
        If table13.Checked Then
            table13.ForeColor = Color.Red

            For Each t As CheckBox In GroupBox3.Controls
                If t.Name <> table13.Name Then
                    t.Checked = False
                    t.ForeColor = Color.MediumBlue
                End If
            Next
            table12.Checked = False
            table12.ForeColor = Color.MediumBlue
            table14.Checked = False
            table14.ForeColor = Color.MediumBlue
        End If
    End Sub

    Private Sub table14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles table14.CheckedChanged
        If table14.Checked Then
            table14.ForeColor = Color.Red

            For Each t As CheckBox In GroupBox3.Controls
                If t.Name <> table14.Name Then
                    t.Checked = False
                    t.ForeColor = Color.MediumBlue
                End If
            Next
            table13.Checked = False
            table13.ForeColor = Color.MediumBlue
            table12.Checked = False
            table12.ForeColor = Color.MediumBlue
        End If
    End Sub

    ''' <summary>
    ''' Each operation method sets signal, turns the answer colour back to green after a red wrong
    ''' answer, and stores the expected answer as text, with Val turning c1 and c2 into numbers.
    ''' </summary>
    Public Function multiplication()
        signal.Text = "x"
        resultuser.ForeColor = Color.ForestGreen
        resultat.Text = Val(c1.Text) * Val(c2.Text)

    End Function
    Public Function addition()
        signal.Text = "+"
        resultuser.ForeColor = Color.ForestGreen
        resultat.Text = Val(c1.Text) + Val(c2.Text)

    End Function
    Public Function soustraction()
        signal.Text = "-"
        resultuser.ForeColor = Color.ForestGreen
        resultat.Text = Val(c1.Text) - Val(c2.Text)

    End Function
    Public Function division()

        ' With Double division, 0 / 0 gives NaN, so two zero operands give 0 directly. This
        ' happens when chooseImg runs after a stop, while both still read "0".
        If Val(c1.Text) = 0 And Val(c2.Text) = 0 Then
            resultat.Text = 0
        Else
            signal.Text = ":"
            resultuser.ForeColor = Color.ForestGreen
            ' The "/" is floating-point division; a whole quotient prints without a decimal point,
            ' so it can match the typed answer.
            resultat.Text = Val(c1.Text) / Val(c2.Text)
        End If

    End Function

    Public Function aleatoires()
        ' Recomputes resultat through chooseImg, which also picks a fresh operation.
        resultuser.ForeColor = Color.ForestGreen
        Call chooseImg()
    End Function

    Private Sub TabPage4_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Returns to Accueil by hiding this form, so its state is kept for the next visit.
    ''' </summary>
    Private Sub retouraccueil_Click(sender As Object, e As EventArgs) Handles retouraccueil.Click
        Accueil.Visible = True
        Me.Hide()
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        System.Diagnostics.Process.Start("https://www.maker-site.example/")

    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        System.Diagnostics.Process.Start("https://www.maker-site.example/")

    End Sub


    ''' <summary>
    ''' Folder under the user's profile that holds each pupil's results file, named after eleve with
    ''' an .ini extension.
    ''' </summary>
    Private F As String = My.Application.GetEnvironmentVariable("UserProfile") & "\AppData\local\Lorvotia\CMN\"
    ''' <summary>
    ''' Appends one result line per day for the pupil, in the form
    ''' date|name|operation|percent|time|errors. ReadAllText runs first, so the file has to exist
    ''' already; if reading or writing fails, the Catch ends the click without saving.
    ''' </summary>
    Private Sub sauvresult_Click(sender As Object, e As EventArgs) Handles sauvresult.Click
        Try
            ' Only a finished test is saved: decompte reads "50/50" until the next start.
            If decompte.Text <> "50/50" Then Exit Sub
            Dim contenu As String = My.Computer.FileSystem.ReadAllText(F & eleve.Text & ".ini", System.Text.Encoding.UTF8)
            ' The check looks for today's long date anywhere in the file, so only one save per
            ' calendar day is accepted.
            If contenu.Contains(Date.Now.ToLongDateString) Then
                MsgBox("Tu as deja fait un test aujourd hui." & vbLf & vbLf & "Tu as droit a un seul enregistrement par jour." & vbLf & vbLf & "Entraine toi et réessaies demain !")
            Else
                Using w1 As IO.StreamWriter = IO.File.AppendText(F & eleve.Text & ".ini")
                    ' The score is right answers as a share of 50: Val("50/50") is 50, so 4 errors
                    ' give (50 - 4) × 100 / 50 = 92 %.
                    w1.WriteLine(Date.Now.ToLongDateString & "|" & eleve.Text & "|" & Me.Text & "|" & (Val(decompte.Text) - Val(erreur.Text)) * 100 / 50 & " " & "%" & "|" & chrono.Text.Replace("temps écoulé : ", "") & "|" & erreur.Text)
                    w1.Close()
                End Using
                resultats.Show()
            End If

        Catch
        End Try

    End Sub

    Private Sub maj_Click(sender As Object, e As EventArgs) Handles maj.Click
        System.Diagnostics.Process.Start("https://www.maker-site.example/")
    End Sub

    Private Sub Chart1_Click(sender As Object, e As EventArgs) Handles Chart1.Click

    End Sub
End Class
