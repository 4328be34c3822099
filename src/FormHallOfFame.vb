' Shows every MsUser row whose Name is not '0' in the grid when the form opens, then refilters on
' the button by name substring or exact Money, sorted by Name. Each query runs between
' SQLKonek.connect and SQLKonek.disconnect.
Imports System.Windows.Forms
Public Class FormHallOfFame

    Private Sub FormHallOfFame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SQLKonek.connect()
        DataGridView1.DataSource = SQLKonek.execQueryFillTable("select * from MsUser WHERE Name != '0'")
        SQLKonek.disconnect()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Only "DESC" or "ASC" is ever placed in this value, which is appended straight into the
        ' SQL.
        Dim order As String
        If descending.Checked Then
            order = "DESC"
        Else
            order = "ASC"
        End If

        If nama.Checked Then
            SQLKonek.connect()
            ' Doubling single quotes keeps typed apostrophes inside the literal, so O'Neil becomes
            ' O''Neil.
            DataGridView1.DataSource = SQLKonek.execQueryFillTable("select * from MsUser where Name LIKE '%" + TextBox1.Text.Replace("'", "''") + "%' AND Name != '0' ORDER BY Name " + order)
            SQLKonek.disconnect()
        ElseIf money.Checked Then
            SQLKonek.connect()
            ' Money is matched as quoted text, but results are still ordered by Name.
            DataGridView1.DataSource = SQLKonek.execQueryFillTable("select * from MsUser where Money = '" + TextBox1.Text.Replace("'", "''") + "' AND Name != '0' ORDER BY Name " + order)
            SQLKonek.disconnect()
        Else
            ' Reached when neither the name nor the money option is checked.
            MsgBox("Semua Field Harus Diisi", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
