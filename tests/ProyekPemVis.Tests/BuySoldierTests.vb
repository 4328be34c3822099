Imports ProyekPemVis.Database1DataSetTableAdapters

''' <summary>
''' Shares the "database" collection with ConfirmationTests, so xUnit never runs two of these tests
''' at once against the shared database.
''' </summary>
<Collection("database")>
Public Class BuySoldierTests
    Inherits DatabaseTest

    Private Shared Sub ClickCell(ByVal form As FormBuySoldier, ByVal row As Integer)
        ' Sets the current cell first, then calls the protected OnCellContentClick through
        ' reflection. The grid then raises CellContentClick as a click on column 1 of that row
        ' would.
        form.DataGridView1.CurrentCell = form.DataGridView1(1, row)
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.DataGridView1, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    <Fact>
    Public Sub OpeningListsTheSoldiersThePictureAndThePlayersMoney()
        Using form As FormBuySoldier = OpenShop("Budi")
            ' Rows come back in KdSoldier order. Row 5 is Miner at 150, and Budi's money shows as
            ' 300.
            Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8", "9"}, GridColumn(form.DataGridView1, "KdSoldierDataGridViewTextBoxColumn"))
            Assert.Equal({"1 Star", "2 Star", "3 Star", "4 Star", "5 Star", "Miner", "Bomb", "Spy", "Flag"}, GridColumn(form.DataGridView1, "JobDataGridViewTextBoxColumn"))
            Assert.Equal("150", form.DataGridView1(2, 5).Value.ToString())
            Assert.EndsWith("\img\1.gif", form.PictureBox1.ImageLocation)
            Assert.Equal("300", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingASoldierShowsItsPicture()
        Using form As FormBuySoldier = OpenShop("Andi")
            ClickCell(form, 6)
            ' Row 6 is Bomb, so the picture path is built from basepath. DoEvents lets pending
            ' window messages run before the loaded image is checked.
            Assert.Equal(ProyekPemVis.basepath + "\img\bomb.gif", form.PictureBox1.ImageLocation)
            Application.DoEvents()
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub NavigationButtonsMoveTheCurrentSoldierAndExitCloses()
        ' No Using block here, because Button1 is expected to close and dispose the form itself.
        Dim form As FormBuySoldier = OpenShop("Andi")
        ' Button5 goes to the last row (8), Button3 back one, Button2 to the first row, and
        ' Button4 forward one.
        form.Button5.PerformClick()
        Assert.Equal(8, form.DataGridView1.CurrentRow.Index)
        form.Button3.PerformClick()
        Assert.Equal(7, form.DataGridView1.CurrentRow.Index)
        form.Button2.PerformClick()
        Assert.Equal(0, form.DataGridView1.CurrentRow.Index)
        form.Button4.PerformClick()
        Assert.Equal(1, form.DataGridView1.CurrentRow.Index)
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    Private Shared Function AllAdapters() As TableAdapterManager
        Dim manager As New TableAdapterManager()
        manager.MsUserTableAdapter = New MsUserTableAdapter()
        manager.MsSoldierTableAdapter = New MsSoldierTableAdapter()
        manager.TrSoldierAssignmentTableAdapter = New TrSoldierAssignmentTableAdapter()
        manager.Table1TableAdapter = New Table1TableAdapter()
        Return manager
    End Function

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRows()
        Dim data As New Database1DataSet()
        Dim manager As TableAdapterManager = AllAdapters()
        manager.MsSoldierTableAdapter.Fill(data.MsSoldier)
        data.MsSoldier.FindByKdSoldier(1).Price = 111
        data.MsSoldier.FindByKdSoldier(9).Delete()
        data.MsUser.AddMsUserRow("Dewi", "dewi", 700)
        data.Table1.AddTable1Row("satu")
        ' Four rows are saved: soldier 1's new price, the deletion of soldier 9, the new user Dewi
        ' and the new Table1 row.
        Assert.Equal(4, manager.UpdateAll(data))
        Assert.Equal(111, Execute("SELECT Price FROM MsSoldier WHERE KdSoldier = 1"))
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM MsSoldier WHERE KdSoldier = 9"))
        Assert.Equal(700, Execute("SELECT Money FROM MsUser WHERE Name = 'Dewi'"))
        Assert.Equal("satu", Execute("SELECT nama FROM Table1"))
    End Sub

    <Fact>
    Public Sub UpdateAllLeavesNothingWhenOneStatementFails()
        Dim data As New Database1DataSet()
        data.MsUser.AddMsUserRow("Eko", "eko", 100)
        ' Allowing a null Qty in the DataSet lets the row be added without one, so the failure is
        ' raised by the database insert. The checks then show that neither the Eko user nor the
        ' assignment was kept.
        data.TrSoldierAssignment.QtyColumn.AllowDBNull = True
        Dim assignment As Database1DataSet.TrSoldierAssignmentRow = data.TrSoldierAssignment.NewTrSoldierAssignmentRow()
        assignment.KdSoldier = 1
        assignment.KdPlayer = 1
        data.TrSoldierAssignment.AddTrSoldierAssignmentRow(assignment)
        Assert.Throws(Of SqlException)(Sub() AllAdapters().UpdateAll(data))
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM MsUser WHERE Name = 'Eko'"))
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM TrSoldierAssignment"))
    End Sub
End Class
