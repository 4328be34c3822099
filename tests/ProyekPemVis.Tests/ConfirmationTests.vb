''' <summary>
''' Drives FormConfirmation through FormBuySoldier: PickSoldier selects a soldier and clicks Buy,
''' then each test presses Yes or No. It checks money, TrSoldierAssignment quantities and the shop's
''' labels against the seeded players Andi (1000), Budi (300) and Citra.
''' </summary>
<Collection("database")>
Public Class ConfirmationTests
    Inherits DatabaseTest

    Private Shared Function PickSoldier(ByVal shop As FormBuySoldier, ByVal kdSoldier As Integer) As FormConfirmation
        ' The row index is kdSoldier - 1 because the grid lists soldiers 1 to 9 in order. Single
        ' fails if no confirmation, or more than one, is open.
        shop.DataGridView1.CurrentCell = shop.DataGridView1(0, kdSoldier - 1)
        shop.Buy.PerformClick()
        Return Application.OpenForms.OfType(Of FormConfirmation)().Single()
    End Function

    Private Shared Function Qty(ByVal player As String, ByVal kdSoldier As Integer) As Object
        ' Returns Nothing when the player has no row for that soldier, which the Assert.Null
        ' checks rely on.
        Return Execute("SELECT t.Qty FROM TrSoldierAssignment t JOIN MsUser u ON u.KdPlayer = t.KdPlayer WHERE u.Name = '" & player & "' AND t.KdSoldier = " & kdSoldier)
    End Function

    <Fact>
    Public Sub YesWithEnoughMoneyPaysAndCountsTheSoldier()
        Using shop As FormBuySoldier = OpenShop("Andi")
            Dim confirmation As FormConfirmation = PickSoldier(shop, 2)
            Assert.Contains("2 Star", confirmation.Label1.Text)
            Assert.Contains("200", confirmation.Label1.Text)
            confirmation.Yes.PerformClick()
            Assert.True(confirmation.IsDisposed)
            ' 2 Star costs 200, so Andi's 1000 drops to 800 and the INSERT branch creates Qty 1.
            ' The second buy takes the UPDATE branch, giving 600 and Qty 2.
            Assert.Equal(800, Execute("SELECT Money FROM MsUser WHERE Name = 'Andi'"))
            Assert.Equal(1, Qty("Andi", 2))
            Assert.Equal("800", shop.Label2.Text)
            Assert.Equal("1", shop.s2e.Text)
            PickSoldier(shop, 2).Yes.PerformClick()
            Assert.Equal(2, Qty("Andi", 2))
            Assert.Equal("600", shop.Label2.Text)
            Assert.Equal("2", shop.s2e.Text)
        End Using
    End Sub

    <Fact>
    Public Sub YesWithTooLittleMoneyShowsTheErrorAndChangesNothing()
        Using shop As FormBuySoldier = OpenShop("Budi")
            Dim confirmation As FormConfirmation = PickSoldier(shop, 4)
            ' Budi's 300 is short of soldier 4's price, so Yes returns before any write and does
            ' not close the form. The Using block disposes it.
            Using confirmation
                Assert.Contains("not enough", MessageBoxTextOf(AddressOf confirmation.Yes.PerformClick))
            End Using
            Assert.Equal(300, Execute("SELECT Money FROM MsUser WHERE Name = 'Budi'"))
            Assert.Null(Qty("Budi", 4))
            Assert.Equal("300", shop.Label2.Text)
            Assert.Equal("0", shop.s4e.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoClosesAndChangesNothing()
        Using shop As FormBuySoldier = OpenShop("Andi")
            Dim confirmation As FormConfirmation = PickSoldier(shop, 1)
            confirmation.No.PerformClick()
            Assert.True(confirmation.IsDisposed)
            Assert.Equal(1000, Execute("SELECT Money FROM MsUser WHERE Name = 'Andi'"))
            Assert.Null(Qty("Andi", 1))
        End Using
    End Sub

    <Fact>
    Public Sub BuyingPaysOnlyFromThePlayerWhoseNameHasAnUnderscore()
        ' Dewi21 would match 'Dewi_1' under LIKE, where _ stands for any one character. The buy
        ' batch compares with =, so only Dewi_1 pays 100 and gets Qty 1, while Dewi21 keeps 800
        ' and Qty 3.
        Execute("INSERT INTO MsUser (Name, Password, Money) VALUES ('Dewi21', 'x', 800); " &
                "INSERT INTO MsUser (Name, Password, Money) VALUES ('Dewi_1', 'x', 500); " &
                "INSERT INTO TrSoldierAssignment (KdSoldier, KdPlayer, Qty) SELECT 1, KdPlayer, 3 FROM MsUser WHERE Name = 'Dewi21'")
        Using shop As FormBuySoldier = OpenShop("Dewi_1")
            PickSoldier(shop, 1).Yes.PerformClick()
            Assert.Equal(400, Execute("SELECT Money FROM MsUser WHERE Name = 'Dewi_1'"))
            Assert.Equal(1, Qty("Dewi_1", 1))
            Assert.Equal(800, Execute("SELECT Money FROM MsUser WHERE Name = 'Dewi21'"))
            Assert.Equal(3, Qty("Dewi21", 1))
        End Using
    End Sub

    <Fact>
    Public Sub OpeningShowsThePlayersCountOfEachSoldier()
        ' Citra is player 3 here, so her counts are 2 for soldier 1 and 5 for soldier 9. Player
        ' 1's row for soldier 7 must not show, and soldiers with no row show 0.
        Execute("INSERT INTO TrSoldierAssignment (KdSoldier, KdPlayer, Qty) VALUES (1, 3, 2); " &
                "INSERT INTO TrSoldierAssignment (KdSoldier, KdPlayer, Qty) VALUES (9, 3, 5); " &
                "INSERT INTO TrSoldierAssignment (KdSoldier, KdPlayer, Qty) VALUES (7, 1, 4)")
        Using shop As FormBuySoldier = OpenShop("Citra")
            Assert.Equal({"2", "0", "0", "0", "0", "0", "0", "0", "5"}, {shop.s1e, shop.s2e, shop.s3e, shop.s4e, shop.s5e, shop.s6e, shop.s7e, shop.s8e, shop.s9e}.Select(Function(label) label.Text).ToArray())
        End Using
    End Sub
End Class
