''' <summary>
''' Asks whether to buy the soldier whose KdSoldier the caller stored in val, as text. Load reads
''' that soldier's Job and Price through the shared SQLKonek connection. Yes checks the logged-in
''' player's money, then runs one batch that pays and counts the soldier. It then updates
''' FormBuySoldier's money label and soldier counts and closes.
''' </summary>
Public Class FormConfirmation
    Public val As String
    Dim price As Integer

    Private Sub FormConfirmation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        connect()
        ' CInt(val) throws if val is not a number, and Rows(0) throws when no soldier has that
        ' KdSoldier.
        Dim soldier As DataRow = execQueryFillTable("SELECT Job, Price FROM MsSoldier WHERE KdSoldier = @KdSoldier", New SqlParameter("@KdSoldier", CInt(val))).Rows(0)
        disconnect()
        price = soldier("Price")
        Label1.Text = "Buy " + soldier("Job") + " for " + price.ToString + "?"
    End Sub

    Private Sub Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yes.Click
        connect()
        ' execGetValue returns text that is converted to Integer here. A missing player gives an
        ' empty string, and that conversion throws.
        Dim money As Integer = execGetValue("SELECT Money FROM MsUser WHERE Name = @Name", New SqlParameter("@Name", userlogin))
        If money < price Then
            disconnect()
            MsgBox("Your money is not enough", MsgBoxStyle.Critical)
            Return
        End If
        ' One batch: pay, then add one to the player's row for this soldier, or make that row with Qty 1.
        execNonQuery("UPDATE MsUser SET Money = Money - @Price WHERE Name = @Name; " +
                     "UPDATE TrSoldierAssignment SET Qty = Qty + 1 WHERE KdSoldier = @KdSoldier AND KdPlayer IN (SELECT KdPlayer FROM MsUser WHERE Name = @Name); " +
                     "INSERT INTO TrSoldierAssignment (KdSoldier, KdPlayer, Qty) SELECT @KdSoldier, KdPlayer, 1 FROM MsUser WHERE Name = @Name " +
                     "AND NOT EXISTS (SELECT * FROM TrSoldierAssignment WHERE KdSoldier = @KdSoldier AND KdPlayer = MsUser.KdPlayer)",
                     New SqlParameter("@Price", price), New SqlParameter("@Name", userlogin), New SqlParameter("@KdSoldier", CInt(val)))
        disconnect()
        ' Uses the balance read above rather than reading it again. For example, 1000 minus a
        ' price of 200 shows "800".
        FormBuySoldier.Label2.Text = money - price
        FormBuySoldier.showSoldierCount()
        Me.Close()
    End Sub

    Private Sub No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No.Click
        Me.Close()
    End Sub
End Class
