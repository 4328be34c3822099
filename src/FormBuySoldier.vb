''' <summary>
''' Shows the soldier catalogue from the MsSoldier table and lets the player page through it,
''' preview a soldier's image and start a purchase. On load it fills the grid, then reads the
''' logged-in player's money and owned soldier counts through the shared connect, query and
''' disconnect helpers, always opening the connection before a query and closing it afterwards.
''' Clicking a grid cell or Buy reads the soldier code from the first column of the current row. Buy
''' hands that code to a confirmation form.
''' </summary>
Public Class FormBuySoldier
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FormBuySoldier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter fills the dataset table behind MsSoldierBindingSource, which the grid and
        ' the First, Previous, Next and Last buttons share.
        Me.MsSoldierTableAdapter.Fill(Me.Database1DataSet.MsSoldier)
        PictureBox1.ImageLocation = basepath + "\img\1.gif"
        DataGridView1.Select()
        connect()
        ' The player's name is passed as a parameter, and the returned Money value is shown as
        ' text.
        Label2.Text = execGetValue("SELECT Money FROM MsUser WHERE Name = @Name", New SqlParameter("@Name", userlogin))
        disconnect()
        showSoldierCount()
    End Sub

    ' Player Information: s1e to s9e show how many of KdSoldier 1 to 9 the player owns.
    Public Sub showSoldierCount()
        connect()
        Dim counts As DataTable = execQueryFillTable("SELECT t.KdSoldier, t.Qty FROM TrSoldierAssignment t JOIN MsUser u ON u.KdPlayer = t.KdPlayer WHERE u.Name = @Name", New SqlParameter("@Name", userlogin))
        disconnect()
        For Each row As DataRow In counts.Rows
            ' Each row targets a label named from its code, for example KdSoldier 3 with Qty 2
            ' writes "2" into s3e; soldiers with no row keep their current label text.
            GroupBox2.Controls("s" + row("KdSoldier").ToString + "e").Text = row("Qty").ToString
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim index As Integer = DataGridView1.CurrentRow.Index
        ' Column 0 holds the soldier code, which is also the key into the image map below.
        Dim val As String = DataGridView1.Item(0, index).Value.ToString
        Dim Dict As New Dictionary(Of String, String)
        Dict("1") = basepath + "\img\1.gif"
        Dict("2") = basepath + "\img\2.gif"
        Dict("3") = basepath + "\img\3.gif"
        Dict("4") = basepath + "\img\4.gif"
        Dict("5") = basepath + "\img\5.gif"
        Dict("6") = basepath + "\img\miner.gif"
        Dict("7") = basepath + "\img\bomb.gif"
        Dict("8") = basepath + "\img\spy.gif"
        Dict("9") = basepath + "\img\flag.gif"
        Dict("blue") = basepath + "\img\blue.gif"
        ' A code of 0 maps to an empty location, which clears the picture.
        Dict("0") = ""
        Dict("black") = basepath + "\img\black.gif"
        ' Only the keys above are mapped, so any other first-column value throws
        ' KeyNotFoundException.
        PictureBox1.ImageLocation = Dict(val)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsSoldierBindingSource.MoveFirst()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsSoldierBindingSource.MovePrevious()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsSoldierBindingSource.MoveNext()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MsSoldierBindingSource.MoveLast()
    End Sub

    Private Sub Buy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buy.Click
        Dim index As Integer = DataGridView1.CurrentRow.Index
        Dim val As String = DataGridView1.Item(0, index).Value.ToString
        Dim fkon As New FormConfirmation
        fkon.val = val
        ' Show is modeless, so this handler returns at once and does not refresh the money or
        ' count labels.
        fkon.Show()
    End Sub
End Class
