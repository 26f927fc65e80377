Imports cbcard.net

Public Class frmDBedit
    Private Sub frmDBedit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Puts the card's whole text into one box so the store can be edited by hand.
        txtDB.Text = txtCard.LoadFromCard(False)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        txtCard.SaveToCard(txtDB.Text)
        ' Rebuilds the main list only after the save, so it shows the new text.
        frmMain.loadAccounts()
        Me.Close()
    End Sub
End Class
