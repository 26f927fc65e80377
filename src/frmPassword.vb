Imports cbcard.net

Public Class frmPassword
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The new entry goes on its own line after the entries already on the card.
        Dim store As String = txtCard.LoadFromCard(False)
        If store <> "" Then
            store &= vbNewLine
        End If
        txtCard.SaveToCard(store & txtAccount.Text & "{1}" & txtPassword.Text & "{2}" & txtWas.Text & "{3}")
        frmMain.loadAccounts()
        Me.Close()
    End Sub
End Class
