''' <summary>
''' Drives FormHallOfFame through its own controls against the shared database fixture, with each
''' test starting again from the script's rows through DatabaseTest. The search tests set the text
''' box and two radio buttons, click the search button, and then read the grid's Name column. The
''' message box test and the Sub Main test close the modal box or the started form from a timer, so
''' that the blocking call can return.
''' </summary>
<Collection("database")>
Public Class HallOfFameTests
    Inherits DatabaseTest

    ''' <summary>
    ''' The inputs are all set before the click, so the search uses them; the grid then holds only
    ''' the rows that the search returns.
    ''' </summary>
    Private Function Search(ByVal form As FormHallOfFame, ByVal text As String, ByVal by As RadioButton, ByVal order As RadioButton) As String()
        form.TextBox1.Text = text
        by.Checked = True
        order.Checked = True
        form.Button1.PerformClick()
        Return GridColumn(form.DataGridView1, "Name")
    End Function

    <Fact>
    Public Sub OpeningListsEveryPlayerButZero()
        ' A player named '0' is added, so the opening list must leave that name out and still show
        ' the script's three players.
        Execute("INSERT INTO MsUser (Name, Password, Money) VALUES ('0', '0', 0)")
        Using form As New FormHallOfFame()
            form.Show()
            Assert.Equal({"Andi", "Budi", "Citra"}, GridColumn(form.DataGridView1, "Name"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchByNameFindsNamesHoldingTheTextInEitherOrder()
        Using form As New FormHallOfFame()
            form.Show()
            ' With "d", Andi and Budi match and Citra does not; the two order buttons only reverse
            ' the same matches.
            Assert.Equal({"Andi", "Budi"}, Search(form, "d", form.nama, form.ascending))
            Assert.Equal({"Budi", "Andi"}, Search(form, "d", form.nama, form.descending))
        End Using
    End Sub

    <Fact>
    Public Sub SearchByMoneyFindsThatAmountInNameOrder()
        Using form As New FormHallOfFame()
            form.Show()
            ' Here the text is matched against money, not names, and the matches still come back
            ' in name order.
            Assert.Equal({"Andi", "Citra"}, Search(form, "1000", form.money, form.ascending))
        End Using
    End Sub

    <Fact>
    Public Sub SearchWithNeitherFieldPickedShowsTheBoxAndKeepsTheList()
        Using form As New FormHallOfFame()
            form.Show()
            form.TextBox1.Text = "Andi"
            ' The click goes through MessageBoxTextOf, so the box it shows is closed and its text
            ' is returned.
            Assert.Equal("Semua Field Harus Diisi", MessageBoxTextOf(AddressOf form.Button1.PerformClick))
            ' The grid still holds the opening list, so a search with no field picked does not
            ' replace it.
            Assert.Equal({"Andi", "Budi", "Citra"}, GridColumn(form.DataGridView1, "Name"))
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensTheShopForANamedPlayerAndTheHallOfFameOtherwise()
        Assert.IsType(Of FormBuySoldier)(FormRunBy({"Andi"}))
        ' A name argument also becomes userlogin before the shop is shown.
        Assert.Equal("Andi", ProyekPemVis.userlogin)
        Assert.IsType(Of FormHallOfFame)(FormRunBy({}))
    End Sub

    ' Runs Sub Main, and closes the form that it runs; returns that form.
    Private Function FormRunBy(ByVal args() As String) As Form
        Dim shown As Form = Nothing
        Using timer As New Timer()
            AddHandler timer.Tick, Sub()
                                       ' The tick runs only once Main's message loop is pumping,
                                       ' so the first open form is the one Main started; closing
                                       ' it lets Main return.
                                       shown = Application.OpenForms(0)
                                       shown.Close()
                                   End Sub
            timer.Start()
            ProyekPemVis.ModuleMain.Main(args)
        End Using
        Return shown
    End Function
End Class
