''' <summary>
''' Tests the home window of accounts through the shared default forms. Each test runs inside Run
''' with a new accounts folder, then writes or deletes .ini files there. It uses actualiserlistbox,
''' the buttons, the menu item or Open, and checks the list, the files on disk and which window is
''' visible. Message boxes are closed and their texts gathered only after CloseMessages is called.
''' </summary>
Public Class AccueilTests
    <Fact>
    Public Sub StartMakesTheFolderAndListsEveryAccount()
        Run(Sub(folder)
                Dim accueil = Forms.Accueil
                accueil.Show()
                Assert.True(Directory.Exists(folder))
                ' Showing the window must create the accounts folder, and a new folder gives an
                ' empty list.
                Assert.Empty(accueil.ListBox1.Items)
                File.WriteAllText(Path.Combine(folder, "Paul.ini"), "")
                File.WriteAllText(Path.Combine(folder, "Marie.ini"), "")
                ' Files written after Show appear only once the list is refreshed, so the refresh
                ' is called by hand.
                accueil.actualiserlistbox()
                ' The items are sorted here because this assertion does not depend on the order
                ' the list shows them in.
                Assert.Equal({"Marie", "Paul"}, accueil.ListBox1.Items.Cast(Of String).OrderBy(Function(n) n))
            End Sub)
    End Sub

    <Fact>
    Public Sub ValiderMakesTheAccountAndOpensTheExerciseWindow()
        Run(Sub(folder)
                Dim accueil = Forms.Accueil
                accueil.Show()
                accueil.creation.PerformClick()
                accueil.prenomb.Text = "Paul"
                accueil.valider.PerformClick()
                ' Validating must both write the account file and switch to Form1 with the new
                ' name in eleve, while the home list also gains the name.
                Assert.True(File.Exists(Path.Combine(folder, "Paul.ini")))
                Assert.False(accueil.Visible)
                Assert.True(Forms.Form1.Visible)
                Assert.Equal("Paul", Forms.Form1.eleve.Text)
                Assert.Contains("Paul", accueil.ListBox1.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub ValiderRefusesAnEmptyNameANameTakenInAnotherCaseAndASeparator()
        Run(Sub(folder)
                Dim accueil = Forms.Accueil
                accueil.Show()
                File.WriteAllText(Path.Combine(folder, "Paul.ini"), "")
                accueil.actualiserlistbox()
                accueil.creation.PerformClick()
                ' The empty name is sent before CloseMessages starts, so the expected texts below
                ' cover only the three later attempts, and the window must stay open.
                accueil.valider.PerformClick()
                Assert.True(accueil.Visible)
                Dim messages = CloseMessages()
                accueil.prenomb.Text = "pAUL"
                accueil.valider.PerformClick()
                accueil.prenomb.Text = "Lea/Paul"
                accueil.valider.PerformClick()
                accueil.prenomb.Text = "Lea\Paul"
                accueil.valider.PerformClick()
                ' "pAUL" is refused as a duplicate of Paul.ini, so name checks ignore case. Both
                ' "/" and "\" give the forbidden-character message.
                Assert.Equal({"Un utilisateur de ce nom existe deja ! Merci d'en choisir un autre.", "Ce prénom contient un caractère interdit ! Merci d'en choisir un autre.", "Ce prénom contient un caractère interdit ! Merci d'en choisir un autre."}, messages)
                ' Only the Paul.ini written above remains, so none of the refused names made a
                ' file.
                Assert.Equal(1, Directory.GetFiles(folder).Length)
                Assert.True(accueil.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub SupprimerDeletesTheSelectedAccountOnly()
        Run(Sub(folder)
                Dim accueil = Forms.Accueil
                Directory.CreateDirectory(folder)
                File.WriteAllText(Path.Combine(folder, "Paul.ini"), "")
                File.WriteAllText(Path.Combine(folder, "Marie.ini"), "")
                accueil.Show()
                Dim messages = CloseMessages()
                ' With no item selected, deleting must remove no file and show no message box, as
                ' the empty messages list checks at the end.
                accueil.SupprimerToolStripMenuItem.PerformClick()
                Assert.Equal(2, Directory.GetFiles(folder).Length)
                accueil.ListBox1.SelectedItem = "Paul"
                accueil.SupprimerToolStripMenuItem.PerformClick()
                Assert.Equal({"Marie"}, accueil.ListBox1.Items.Cast(Of String))
                ' Only the selected account's file goes, and the list drops it without a refresh
                ' being called.
                Assert.Equal({Path.Combine(folder, "Marie.ini")}, Directory.GetFiles(folder))
                Assert.Empty(messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheAccountOnTheFirstTab()
        Run(Sub(folder)
                ' A later tab is selected before opening so that the check below proves opening
                ' resets Form1 to its first tab.
                Forms.Form1.TabControl1.SelectedIndex = 2
                Dim form = Open(folder, "Paul")
                Assert.False(Forms.Accueil.Visible)
                Assert.True(form.Visible)
                Assert.Equal(0, form.TabControl1.SelectedIndex)
                Assert.Equal("Paul", form.eleve.Text)
            End Sub)
    End Sub
End Class
