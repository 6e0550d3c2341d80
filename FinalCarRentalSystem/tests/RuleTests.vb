'''<summary>
'''The rules the jobs rest on: the same generated code in all five datasets, each tested once, on one dataset.
'''</summary>
Public Class RuleTests

    ''' <summary>
    ''' The admin table stands in for the key rule shared by all five tables.
    ''' </summary>
    <Fact>
    Public Sub TheIdIsNumberedFromOneUniqueAndNeverNull()
        Dim ds As AdminDataSet = New AdminDataSet()
        Dim first As AdminDataSet.AdminRow = ds.Admin.AddAdminRow("ana", "secret1", "Ana Reyes")
        Assert.Equal(1, first.User_ID)

        ' NewAdminRow gives a detached row. Setting its key to 1 by hand collides with the row
        ' already added, so the add throws and the table keeps one row.
        Dim duplicate As AdminDataSet.AdminRow = ds.Admin.NewAdminRow()
        duplicate.User_ID = 1
        duplicate.Username = "copy"
        Assert.Throws(Of ConstraintException)(Sub() ds.Admin.AddAdminRow(duplicate))
        ' The key column refuses DBNull, so clearing it throws before the row changes.
        Assert.Throws(Of NoNullAllowedException)(Sub() first("User_ID") = DBNull.Value)
        Assert.Equal(1, ds.Admin.Count)
    End Sub

    ''' <summary>
    ''' Text columns accept exactly 255 characters and reject 256, both through a property setter
    ''' and through AddListOfCarsRow.
    ''' </summary>
    <Fact>
    Public Sub TextHoldsAtMost255Characters()
        Dim ds As ListOfCarsDataSet = New ListOfCarsDataSet()
        ' Nothing is accepted for the picture.
        Dim car As ListOfCarsDataSet.ListOfCarsRow = ds.ListOfCars.AddListOfCarsRow(New String("P"c, 255), "Vios", "White", 1, 1000D, Nothing)
        Assert.Equal(255, car.Plate_No.Length)

        Assert.Throws(Of ArgumentException)(Sub() car.Car_Name = New String("N"c, 256))
        ' The rejected assignment leaves the previous value in place.
        Assert.Equal("Vios", car.Car_Name)
        Assert.Throws(Of ArgumentException)(Sub() ds.ListOfCars.AddListOfCarsRow("ABC 1234", "Vios", New String("C"c, 256), 1, 1000D, Nothing))
        Assert.Equal(1, ds.ListOfCars.Count)
    End Sub

    ''' <summary>
    ''' SetDate_ReturnedNull stores DBNull, which IsDate_ReturnedNull reports. Reading the typed
    ''' property then throws StrongTypingException wrapping the InvalidCastException from the cast,
    ''' while other fields still read normally.
    ''' </summary>
    <Fact>
    Public Sub ANullFieldIsSeenSetAndRefusedOnRead()
        Dim ds As ReturnDataSet = New ReturnDataSet()
        Dim row As ReturnDataSet.ReturnRow = ds._Return.AddReturnRow("Ana", "Reyes", "1", "Vios", "ABC 1234", New Date(2026, 12, 1), New Date(2026, 12, 4), "admin")
        Assert.False(row.IsDate_ReturnedNull())

        row.SetDate_ReturnedNull()
        Assert.True(row.IsDate_ReturnedNull())
        Dim thrown As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.Date_Returned)
        Assert.Equal("The value for column 'Date_Returned' in table 'Return' is DBNull.", thrown.Message)
        Assert.IsType(Of InvalidCastException)(thrown.InnerException)
        Assert.Equal(New Date(2026, 12, 1), row.Date_Borrowed)
    End Sub

    ''' <summary>
    ''' Handlers record each event's action, and the last two also record which row arrived.
    ''' </summary>
    <Fact>
    Public Sub RowEventsCarryTheRowAndTheAction()
        Dim ds As RentDataSet = New RentDataSet()
        Dim seen As List(Of String) = New List(Of String)()
        Dim rows As List(Of RentDataSet.RentRow) = New List(Of RentDataSet.RentRow)()
        AddHandler ds.Rent.RentRowChanging, Sub(sender, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler ds.Rent.RentRowChanged, Sub(sender, e) seen.Add("Changed " & e.Action.ToString())
        AddHandler ds.Rent.RentRowDeleting, Sub(sender, e) seen.Add("Deleting " & e.Action.ToString())
        AddHandler ds.Rent.RentRowDeleted, Sub(sender, e) seen.Add("Deleted " & e.Action.ToString())
        AddHandler ds.Rent.RentRowChanged, Sub(sender, e) rows.Add(e.Row)
        AddHandler ds.Rent.RentRowDeleted, Sub(sender, e) rows.Add(e.Row)

        Dim row As RentDataSet.RentRow = ds.Rent.AddRentRow("Ana", "Reyes", 28, "09170000001", 4100001, "1 Mabini Street", "Makati", _
            1, "Vios", "ABC 1234", "White", New Date(2026, 12, 1), 1500D, 2, 3000D, "admin")
        row.No_of_Days = 3
        ds.Rent.RemoveRentRow(row)

        ' Adding raises Changing then Changed with Add, an edit raises them with Change, and
        ' removal raises Deleting then Deleted with Delete.
        Assert.Equal(New String() {"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
        ' Three rows are recorded, from Changed Add, Changed Change and Deleted Delete, and each
        ' is the same row object.
        Assert.Equal(3, rows.Count)
    End Sub

    ''' <summary>
    ''' After Clone, the typed properties point at the clone's own tables and columns. Removing a
    ''' table from Tables sets the matching property to Nothing in that dataset only.
    ''' </summary>
    <Fact>
    Public Sub TheTypedBindingsFollowCloneAndRemoval()
        Dim ds As CustomerDataSet = New CustomerDataSet()
        ds.Customer.AddCustomerRow("Ana", "Reyes", 28, "09170000001", 4100001, "1 Mabini Street", "Makati")

        Dim clone As CustomerDataSet = CType(ds.Clone(), CustomerDataSet)
        Assert.Same(clone.Tables("Customer"), clone.Customer)
        Assert.NotSame(ds.Customer, clone.Customer)
        Assert.Same(clone.Customer, clone.Customer._City_TownColumn.Table)
        Dim added As CustomerDataSet.CustomerRow = clone.Customer.AddCustomerRow("Ben", "Cruz", 41, "09170000002", 4100002, "2 Luna Street", "Pasig")
        Assert.Equal("Pasig", added._City_Town)
        Assert.Same(added, clone.Customer.FindByCustomer_ID(added.Customer_ID))
        ' Adding to the clone leaves the source table at one row.
        Assert.Equal(1, ds.Customer.Count)

        ds.Tables.Remove(ds.Customer)
        ' The typed Customer property follows the Tables collection, so after removal it reads
        ' Nothing while the clone keeps its table.
        Assert.Null(ds.Customer)
        Assert.NotNull(clone.Customer)
    End Sub

End Class
