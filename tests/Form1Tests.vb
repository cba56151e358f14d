' Each test opens Form1 as the program does, over a fresh copy of the Northwind database made from
' src/Northwind.sql, works it as a user would and reads the database back.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own random temporary folder, so every test works on its own database
    ''' file, which Dispose deletes with the folder.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Query opens the database file in the folder, so running the script there creates and
        ' fills the database before the form reads it.
        Query(File.ReadAllText("Northwind.sql"))
        ' This must come before Start, because the adapters' connection string names
        ' |DataDirectory|.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        form = Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form goes first, then the folder that holds the database file it works on.
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Tests call this again to see what a restarted program reads back from the database.
    ''' </summary>
    Private Function Start() As Form1
        Dim started = New Form1()
        started.Show()
        Return started
    End Function

    ''' <summary>
    ''' Each call uses its own connection, so it sees only what the form has saved, not the form's
    ''' unsaved data set.
    ''' </summary>
    Private Function Query(sql As String) As Object
        Using connection = New SqliteConnection("Data Source=" & Path.Combine(folder, "Northwind.sdf"))
            connection.Open()
            Return New SqliteCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    ' Types into a field and leaves it with Tab: under Mono that is when the value reaches the order.
    Private Sub Type(field As Windows.Forms.Control, text As String)
        field.Focus()
        field.Text = text
        ' Forward, tab stops only, nested controls and wrapping, so focus leaves the field even
        ' when it is the last one.
        form.SelectNextControl(field, True, True, True, True)
    End Sub

    Private Sub Shows(orderID As String, company As String, lastName As String, photo As Drawing.Color)
        Assert.Equal(orderID, form.Order_IDLabel1.Text)
        Assert.Equal(company, form.Customer_IDComboBox.Text)
        Assert.Equal(lastName, form.Employee_IDComboBox.Text)
        ' ToArgb compares the numeric colour only, because a Color built from values and one read
        ' from a bitmap pixel can differ in ways other than their values.
        Assert.Equal(photo.ToArgb(), CType(form.PictureBox1.Image, Drawing.Bitmap).GetPixel(0, 0).ToArgb())
    End Sub

    <Fact>
    Public Sub StartShowsTheFirstOrderWithItsCustomerEmployeeAndPhoto()
        Shows("10248", "Alfreds Futterkiste", "Davolio", Drawing.Color.FromArgb(200, 60, 60))
        Assert.Equal("Berlin", form.Ship_CityTextBox.Text)
        Assert.Equal(New Date(2026, 7, 4), form.Order_DateDateTimePicker.Value.Date)
    End Sub

    <Fact>
    Public Sub NavigatorBrowsesTheOrders()
        form.BindingNavigatorMoveNextItem.PerformClick()
        Shows("10249", "Ana Trujillo Emparedados y helados", "Leverling", Drawing.Color.FromArgb(60, 160, 80))
        ' The position box counts from one, so after one move forward it reads 2.
        Assert.Equal("2", form.BindingNavigatorPositionItem.Text)
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("10251", form.Order_IDLabel1.Text)
        form.BindingNavigatorMovePreviousItem.PerformClick()
        Shows("10250", "Antonio Moreno Taquería", "Fuller", Drawing.Color.FromArgb(60, 120, 200))
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("10248", form.Order_IDLabel1.Text)
    End Sub

    <Fact>
    Public Sub EditedOrderIsSavedAndShownAfterARestart()
        Type(form.Ship_CityTextBox, "Hamburg")
        Type(form.Customer_IDComboBox, "Antonio Moreno Taquería")
        form.OrdersBindingNavigatorSaveItem.PerformClick()
        ' SQLite's || joins both columns into one value, so a single query checks the city and the
        ' customer.
        Assert.Equal("Hamburg ANTON", Query("SELECT [Ship City] || ' ' || [Customer ID] FROM Orders WHERE [Order ID] = 10248"))
        Using restarted = Start()
            Assert.Equal("Hamburg", restarted.Ship_CityTextBox.Text)
            Assert.Equal("Antonio Moreno Taquería", restarted.Customer_IDComboBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddedOrderIsSavedWithTheDatabasesIDAndCanBeSavedAgain()
        ' Before the save, the new row holds a temporary negative Order ID from the data set;
        ' after the save it should hold the database's id.
        form.BindingNavigatorAddNewItem.PerformClick()
        form.BindingNavigatorMoveLastItem.PerformClick()
        Type(form.Customer_IDComboBox, "Ana Trujillo Emparedados y helados")
        Type(form.Employee_IDComboBox, "Fuller")
        Type(form.Ship_NameTextBox, "Ana Trujillo")
        Type(form.FreightTextBox, "9.5")
        form.OrdersBindingNavigatorSaveItem.PerformClick()
        ' The order date was never typed: it is the column's default, today.
        Assert.Equal("10252 ANATR 2 Ana Trujillo 9.5 " & Date.Today.ToString("yyyy-MM-dd"),
                     Query("SELECT [Order ID] || ' ' || [Customer ID] || ' ' || [Employee ID] || ' ' || [Ship Name] || ' ' || Freight || ' ' || date([Order Date]) FROM Orders WHERE [Order ID] > 10251"))
        Type(form.Ship_CityTextBox, "México D.F.")
        form.OrdersBindingNavigatorSaveItem.PerformClick()
        ' Saving a second time must update the new row, not insert it again; the count is five,
        ' the four starting orders and the new one.
        Assert.Equal("5 México D.F.", Query("SELECT count(*) || ' ' || (SELECT [Ship City] FROM Orders WHERE [Order ID] = 10252) FROM Orders"))
        form.BindingNavigatorMovePreviousItem.PerformClick()
        ' Moving away and back shows that the row in the data set kept the id the database gave
        ' it.
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("10252", form.Order_IDLabel1.Text)
    End Sub

    <Fact>
    Public Sub DeletedOrderIsGoneFromTheDatabaseAfterSave()
        form.BindingNavigatorDeleteItem.PerformClick()
        form.OrdersBindingNavigatorSaveItem.PerformClick()
        ' Summing a comparison counts the rows where it holds: three orders left and none with the
        ' deleted id.
        Assert.Equal("3 0", Query("SELECT count(*) || ' ' || sum([Order ID] = 10248) FROM Orders"))
    End Sub

    <Fact>
    Public Sub LettersInFreightAreRefusedAndTheOldFreightIsKept()
        Type(form.FreightTextBox, "abc")
        form.OrdersBindingNavigatorSaveItem.PerformClick()
        ' Letters cannot become the Freight column's Decimal, so the saved row keeps its earlier
        ' freight.
        Assert.Equal(32.38, Query("SELECT Freight FROM Orders WHERE [Order ID] = 10248"))
    End Sub
End Class
