' Lets the user pick, create or delete a named account, where each account is an empty ".ini" file
' in a per-user folder and the list box shows those file names without extension. On load the list
' is filled from the folder. Double-clicking an entry, or creating a new name, passes the name to
' Form1's eleve label, shows Form1 and hides this form. Creation checks the typed name against the
' listed entries, so the list must be current for that check to hold.
Imports System.Net
Imports Microsoft.Win32.Registry
Public Class Accueil
    ''' <summary>
    ''' F ends with a backslash so a name and ".ini" can be appended directly, e.g. F &amp; "Marie"
    ''' &amp; ".ini".
    ''' </summary>
    Dim F As String = (My.Application.GetEnvironmentVariable("UserProfile") & "\AppData\local\Lorvotia\CMN\")
    Dim fileReader As String
    Dim readValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\n2807m", "nmcpm", Nothing)
    Dim K As String = (My.Application.GetEnvironmentVariable("UserProfile") & "\AppData\local\Temp\")
    ''' <summary>
    ''' Creates the folder on first use, then rebuilds the list from every file under it, subfolders
    ''' included; the empty Catch swallows any error, leaving the list empty or partly filled.
    ''' </summary>
    Public Function actualiserlistbox()
        If Not System.IO.Directory.Exists(F) Then
            System.IO.Directory.CreateDirectory(F)
        End If
        Dim filelist As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim filename As String
        Try
            ListBox1.Items.Clear()
            filelist = My.Computer.FileSystem.GetFiles(F, _
                    Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            For Each foundFile As String In filelist
                ' Only the extension is stripped, so "Marie.ini" is listed as "Marie".
                filename = System.IO.Path.GetFileNameWithoutExtension(foundFile)
                ListBox1.Items.Add(filename)
            Next
        Catch
        End Try
    End Function
    Public Function closeprinc()
        Me.Opacity = 0
    End Function
    ''' <summary>
    ''' True only when the request gets a 200 OK response; any exception, such as a network failure,
    ''' yields False.
    ''' </summary>
    Private Function CheckInternet() As Boolean
        Try
            Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://www.google.fr/"), HttpWebRequest)
            Dim response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
            request.Abort()
            If response.StatusCode = HttpStatusCode.OK Then : Return True
            Else : Return False
            End If
        Catch ex As WebException : Return False
        Catch ex As Exception : Return False
        End Try
    End Function
    Private Sub Accueil_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        actualiserlistbox()
        ' Centres each label over the list box with integer division: for Left 20, Width 200 and a
        ' 60-wide label, Left becomes 20 + 100 - 30 = 90.
        Label1.Left = ListBox1.Left + ListBox1.Width \ 2 - Label1.Width \ 2
        Label3.Left = ListBox1.Left + ListBox1.Width \ 2 - Label3.Width \ 2
        Label2.Left = ListBox1.Left + ListBox1.Width \ 2 - Label2.Width \ 2
    End Sub
    Private Sub valider_Click(sender As System.Object, e As System.EventArgs)
        verifuti.Text = ""
        If prenomb.Text <> "" Then
            Dim item As Object
            For Each item In ListBox1.Items
                If CStr(item).Equals(prenomb.Text, System.StringComparison.CurrentCultureIgnoreCase) Then
                    verifuti.Text = "pris"
                    MsgBox("Un utilisateur de ce nom existe deja ! Merci d'en choisir un autre.")
                End If
            Next
            If verifuti.Text <> "pris" Then
                System.IO.File.Create(F + prenomb.Text + ".ini").Close()
                creation.Visible = True
                valider.Visible = False
                Me.prenoma.Visible = False
                prenomb.Visible = False
                Form1.eleve.Visible = True
                Form1.eleve.Text = prenomb.Text
                Form1.eleve.Left = Form1.TabPage1.Width - Form1.eleve.Width
                prenomb.Text = ""
                Form1.Show()
                Me.Visible = False
            End If
        End If
        actualiserlistbox()
    End Sub
    Private Sub SupprimerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem.Click
        Try
            ' With nothing selected, SelectedItem is Nothing, so ToString throws and the empty
            ' Catch ends the handler silently. The item leaves the list before its file is
            ' deleted, so if the delete fails the name comes back on the next refresh.
            If ListBox1.SelectedItem.ToString <> "" Then
                TextBox1.Text = ListBox1.SelectedItem.ToString
                ListBox1.Items.Remove(ListBox1.SelectedItem)
                My.Computer.FileSystem.DeleteFile(F + TextBox1.Text + ".ini")
            Else : MsgBox("Selectionne un compte")
            End If
            TextBox1.Text = ""
        Catch : End Try
    End Sub
    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.MouseDoubleClick
        Try
            ' The chosen name goes to Form1.eleve, which is right-aligned in TabPage1 by setting
            ' Left to the page width minus the label width, and the first tab is then selected.
            If ListBox1.SelectedItem.ToString <> "" Then
                TextBox1.Text = ListBox1.SelectedItem.ToString
                Form1.eleve.Text = TextBox1.Text
                Form1.eleve.Visible = True
                Form1.eleve.Left = Form1.TabPage1.Width - Form1.eleve.Width
                Form1.Show()
                Form1.TabControl1.SelectTab(0)
                Me.Visible = False
            End If
        Catch : End Try
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles valider.Click
        ' verifuti acts as a flag: "pris" marks the name as rejected, whether taken or holding a
        ' forbidden character. It is cleared first so an earlier rejection does not carry over.
        verifuti.Text = ""
        If prenomb.Text <> "" Then
            Dim item As Object
            For Each item In ListBox1.Items
                ' The match ignores case under the current culture, so "marie" is refused when
                ' "Marie" exists.
                If CStr(item).Equals(prenomb.Text, System.StringComparison.CurrentCultureIgnoreCase) Then
                    verifuti.Text = "pris"
                    MsgBox("Un utilisateur de ce nom existe deja ! Merci d'en choisir un autre.")
                End If
            Next
            ' The name becomes a file name in F, so a separator or a character that no file name
            ' may hold is refused.
            If prenomb.Text.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) >= 0 Or prenomb.Text.Contains("\") Then
                verifuti.Text = "pris"
                MsgBox("Ce prénom contient un caractère interdit ! Merci d'en choisir un autre.")
            End If
            If verifuti.Text <> "pris" Then
                ' Create makes an empty file and Close releases its handle at once, so the file
                ' can later be deleted.
                System.IO.File.Create(F + prenomb.Text + ".ini").Close()
                creation.Visible = True
                valider.Visible = False
                Me.prenoma.Visible = False
                prenomb.Visible = False
                Form1.eleve.Visible = True
                Form1.eleve.Text = prenomb.Text
                Form1.eleve.Left = Form1.TabPage1.Width - Form1.eleve.Width
                ' The box is cleared only after its text has been copied to eleve.
                prenomb.Text = ""
                Form1.Show()
                Me.Visible = False
            End If
        End If
        ' The refresh runs whether or not a file was created, so a new name is listed when this
        ' form is shown again.
        actualiserlistbox()
    End Sub
    Private Sub creation_Click(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles creation.Click
        ' Reveals the name label, box and validate button and hides itself; Button1_Click reverses
        ' this after a successful creation.
        prenomb.Visible = True
        prenoma.Visible = True
        valider.Visible = True
        creation.Visible = False
    End Sub
End Class
