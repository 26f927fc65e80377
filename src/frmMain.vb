' Main window that shows stored entries in ListView1 and hands menu actions to other forms or to
' txtCard. On load it calls txtCard.initCard, then updatecheck, then loadAccounts. loadAccounts
' reads text through loadData and txtCard.LoadFromCard, splits it into lines, and turns each line
' into a three-column item. Erasing the database writes an empty string with txtCard.SaveToCard
' and then reloads the list.
Imports cbcard.net

Public Class frmMain
    ''' <summary>
    ''' Passes False to LoadFromCard and returns its result unchanged; loadAccounts uses it as the
    ''' text to parse when no string is supplied.
    ''' </summary>
    Public Function loadData()
        Return cbcard.net.txtCard.LoadFromCard(False)
    End Function

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ÜberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜberToolStripMenuItem.Click
        frmAbout.Show()
    End Sub
    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        updatecheck(False)
    End Sub
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' initCard is called before loadAccounts, so the first LoadFromCard call comes after it.
        txtCard.initCard()
        updatecheck(True)
        loadAccounts()
    End Sub
    ''' <summary>
    ''' An empty str, which is the default, makes the method read the text through loadData; any
    ''' other string is parsed as given.
    ''' </summary>
    Sub loadAccounts(Optional ByVal str As String = "")
        ListView1.Items.Clear()
        ' The three fields live outside the loop, so a line lacking a marker keeps the previous
        ' line's value for that field.
        Dim name As String = ""
        Dim password As String = ""
        Dim was As String = ""
        If str = "" Then
            str = loadData()
        End If
        ' CR and LF are split on separately, which leaves an empty piece between the two
        ' characters of every CRLF.
        Dim lines As String() = str.Split(vbNewLine.ToCharArray)

            For Each line As String In lines
                If line.Contains("{1}") Then
                    name = line.Remove(line.IndexOf("{1}"))
                End If
                If line.Contains("{2}") Then
                    password = line.Remove(line.IndexOf("{2}"))
                    ' Each line is "name{1}pass{2}note{3}". The {1} index taken from line also holds
                    ' in password, whose prefix is unchanged. Example: "mail{1}abc{2}work{3}" gives
                    ' "mail", "abc", "work".
                    password = password.Remove(0, line.IndexOf("{1}") + 3)
                End If
                If line.Contains("{3}") Then
                    was = line.Remove(line.IndexOf("{3}"))
                    was = was.Remove(0, line.IndexOf("{2}") + 3)
                End If
                ' Only the newest item, at index 0, is compared, so an entry equal to it is not
                ' added again. Marker-free pieces leave the fields unchanged, so they match and
                ' add nothing. Every insert goes to index 0, which shows lines in reverse order.
                If ListView1.Items.Count > 0 Then
                    If ListView1.Items(0).SubItems(0).Text = name And ListView1.Items(0).SubItems(1).Text = password And ListView1.Items(0).SubItems(2).Text = was Then
                    Else
                        ListView1.Items.Insert(0, name)
                        ListView1.Items(0).SubItems.Add(password)
                        ListView1.Items(0).SubItems.Add(was)
                    End If
                ElseIf line.Contains("{1}") Then
                    ListView1.Items.Insert(0, name)
                    ListView1.Items(0).SubItems.Add(password)
                    ListView1.Items(0).SubItems.Add(was)
                End If

            Next

    End Sub


    Private Sub NeuesPasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuesPasswordToolStripMenuItem.Click
        frmPassword.Show()
    End Sub

    Private Sub DatenbankLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenbankLöschenToolStripMenuItem1.Click
        Dim ret As MsgBoxResult = MsgBox("Wollen Sie die Datenbank wirklich Löschen? Dieser schritt ist Unwiederruflich!", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
        If ret = MsgBoxResult.Yes Then
            ' The list is reloaded right after saving, so it shows whatever the card now returns.
            txtCard.SaveToCard("")
            loadAccounts()
        End If
    End Sub
    Private Sub DBEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBEditorToolStripMenuItem1.Click
        frmDBedit.Show()
    End Sub

    Private Sub NeuLadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuLadenToolStripMenuItem.Click
        loadAccounts()
    End Sub

    Private Sub KopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopierenToolStripMenuItem.Click
        Try
            ' Column 1 holds the password field. With no selection, SelectedItems(0) throws before
            ' SetText runs, and the Catch leaves the clipboard unchanged.
            My.Computer.Clipboard.SetText(ListView1.SelectedItems(0).SubItems(1).Text)
        Catch ex As Exception

        End Try
    End Sub
End Class
