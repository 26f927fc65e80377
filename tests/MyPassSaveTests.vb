' The windows as the program joins them: the default instances of My.Forms, the card through the
' cbcard.net stand-in, and the version file served from here on this machine.
Public Class MyPassSaveTests
    Implements IDisposable

    ''' <summary>
    ''' The text the local server returns, which each test instance resets to the program's own
    ''' version.
    ''' </summary>
    Private Shared served As String
    Private Shared listener As HttpListener

    Public Sub New()
        ' The listener is shared, so only the first test instance starts it and the server thread.
        If listener Is Nothing Then
            ' Port 0 lets the system pick a free loopback port, and the probe is stopped so the
            ' HttpListener can take that port.
            Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            Dim url As String = "http://localhost:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
            probe.Stop()
            listener = New HttpListener()
            listener.Prefixes.Add(url)
            listener.Start()
            Dim server As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            server.Start()
            ' Points the program's update check at this server.
            Program.Settings("url") = url & "version.txt"
        End If
        served = Program.Settings.version
    End Sub

    ''' <summary>
    ''' Answers every request, whatever its path, with the current value of served. The thread is a
    ''' background thread, so this endless loop does not keep the process alive.
    ''' </summary>
    Private Shared Sub Serve()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes(served)
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because closing a form changes Application.OpenForms
        ' during the loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    Private Shared Function Rows() As String()
        ' Each row becomes its columns joined by spaces, so account mail, password abc and note
        ' work read "mail abc work".
        Return Program.Forms.frmMain.ListView1.Items.Cast(Of ListViewItem)().Select(Function(item) String.Join(" ", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(column) column.Text))).ToArray()
    End Function

    <Fact>
    Public Sub StartListsEachAccountOnTheCard()
        txtCard.SaveToCard("mail{1}abc{2}work{3}" & vbNewLine & "bank{1}xyz{2}home{3}" & vbNewLine)
        Program.Forms.frmMain.Show()
        ' The list shows the card's last line first.
        Assert.Equal({"bank xyz home", "mail abc work"}, Rows())
        txtCard.SaveToCard("")
        Program.Forms.frmMain.NeuLadenToolStripMenuItem.PerformClick()
        Assert.Empty(Rows())
    End Sub

    <Fact>
    Public Sub KopierenCopiesThePasswordOfTheSelectedRow()
        txtCard.SaveToCard("mail{1}abc{2}work{3}" & vbNewLine & "bank{1}xyz{2}home{3}")
        Program.Forms.frmMain.Show()
        ' Index 1 is the mail row because the order is reversed, so its password abc is expected.
        Program.Forms.frmMain.ListView1.Items(1).Selected = True
        Program.Forms.frmMain.KopierenToolStripMenuItem.PerformClick()
        Assert.Equal("abc", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub NewPasswordStandsAfterTheStoreAndIsListed()
        txtCard.SaveToCard("mail{1}abc{2}work{3}")
        Program.Forms.frmMain.Show()
        Program.Forms.frmPassword.Show()
        Program.Forms.frmPassword.txtAccount.Text = "web"
        Program.Forms.frmPassword.txtPassword.Text = "pw1"
        Program.Forms.frmPassword.txtWas.Text = "forum"
        Program.Forms.frmPassword.btnSave.PerformClick()
        ' The new entry follows the existing store after a line break.
        Assert.Equal("mail{1}abc{2}work{3}" & vbNewLine & "web{1}pw1{2}forum{3}", txtCard.LoadFromCard(False))
        Assert.Equal({"web pw1 forum", "mail abc work"}, Rows())
    End Sub

    <Fact>
    Public Sub DBEditorSavesTheEditedStoreAndRelists()
        txtCard.SaveToCard("mail{1}abc{2}work{3}")
        Program.Forms.frmMain.Show()
        Program.Forms.frmDBedit.Show()
        Assert.Equal("mail{1}abc{2}work{3}", Program.Forms.frmDBedit.txtDB.Text)
        Program.Forms.frmDBedit.txtDB.Text = "mail{1}new{2}work{3}"
        Program.Forms.frmDBedit.btnSave.PerformClick()
        Assert.Equal("mail{1}new{2}work{3}", txtCard.LoadFromCard(False))
        Assert.Equal({"mail new work"}, Rows())
    End Sub

    <Fact>
    Public Sub UpdateCheckAtStartOpensFrmUpdateOnlyForAnotherVersion()
        ' The served text equals the program's version, so no update window should open until it
        ' changes to 9.9.
        updatecheck(True)
        Assert.Empty(Application.OpenForms.OfType(Of frmUpdate)())
        served = "9.9"
        updatecheck(True)
        Assert.Single(Application.OpenForms.OfType(Of frmUpdate)())
    End Sub
End Class
