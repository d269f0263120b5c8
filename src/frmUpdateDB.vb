' Edits the alias of one table row. The caller fills the public f_ fields before showing the form,
' and Load puts f_strAlias into the text box. Update saves the trimmed text to the row whose Index
' is f_iIndex and copies it to f_lblPass and frmStation. cmdUpdate is enabled by any edit and
' disabled after loading and after a successful save. Exit and Esc ask for confirmation exactly
' while it is enabled.
Imports System.Data.OleDb

Public Class frmUpdateDB
    Public f_strTitle As String
    Public f_strDescription As String
    Public f_strTable As String
    Public f_strHead As String
    Public f_strAlias As String
    Public f_iIndex As Integer
    Public f_lblPass As Label
    Private Sub frmUpdateDB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim intMsg As Integer
        ' Esc (27) follows the same confirmation path as cmdExit.
        If Asc(e.KeyChar) = 27 Then
            If cmdUpdate.Enabled Then
                intMsg = MsgBox(LoadLangString("0090") & Space(8), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "WStation-Pro")
                If intMsg = MsgBoxResult.No Then Exit Sub
            End If
            ' Closing first ends the modal loop, which lets Mono enable the other windows again.
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Sub frmUpdateDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = f_strTitle
        lblAlias.Text = f_strDescription

        ' Reset each time the form opens, and set True only after a successful update.
        frmStation.g_flgDataChanged = False
        txtAlias.Text = f_strAlias

        ' This must come after txtAlias.Text is set, because that assignment raises TextChanged,
        ' which enables the button.
        cmdUpdate.Enabled = False
        SetLang()
    End Sub
    Private Sub SetLang()
        If g_flgLoadOK = False Then Exit Sub
        cmdUpdate.Text = LoadLangString("0035")
        cmdExit.Text = LoadLangString("0022")
    End Sub
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        txtAlias.Text = Trim(txtAlias.Text)

        ' An empty alias falls back to the head followed by the index; for example, head "AQ" with
        ' index 2 gives "AQ2".
        If txtAlias.Text = "" Then
            txtAlias.Text = f_strHead & f_iIndex
        End If

        Dim strSQL As String
        Dim olecmdTemp As OleDbCommand
        Dim iTotal As Integer

        ' The alias is sent as an OleDb positional parameter, where the ? is matched by order and
        ' the parameter name is not used. The table name and index are joined into the SQL text
        ' directly.
        strSQL = "Update " & f_strTable & " Set Alias = ? Where Index =" & f_iIndex
        olecmdTemp = New OleDbCommand(strSQL, g_cnConnection)
        olecmdTemp.Parameters.AddWithValue("@Alias", txtAlias.Text)
        Try
            iTotal = olecmdTemp.ExecuteNonQuery()
        Catch E1 As Exception
            Me.Cursor = Cursors.Default
            MsgBox(E1.Message & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
            Exit Sub
        Finally
            olecmdTemp.Dispose()
        End Try

        ' Only reached after ExecuteNonQuery returns, whatever row count it reports.
        frmStation.g_flgDataChanged = True
        frmStation.f_strChangedItem = txtAlias.Text
        f_lblPass.Text = txtAlias.Text
        ' Disabling the button marks the edit as saved, so Exit and Esc close without asking.
        cmdUpdate.Enabled = False
    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim intMsg As Integer
        If cmdUpdate.Enabled = True Then
            intMsg = MsgBox(LoadLangString("0090") & Space(8), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "WStation-Pro")
            If intMsg = MsgBoxResult.No Then Exit Sub
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtAlias_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlias.TextChanged
        cmdUpdate.Enabled = True
    End Sub
End Class
