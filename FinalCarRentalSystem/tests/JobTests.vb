'''<summary>
'''One test a job of ../shared/jobs.md, through the public calls of the typed DataSets.
'''</summary>
Public Class JobTests

    ''' <summary>
    ''' Adds two customers and reads each field of the second back by key. It then checks that an
    ''' edit and a removal are seen by later lookups.
    ''' </summary>
    <Fact>
    Public Sub KeepsTheCustomers()
        Dim ds As CustomerDataSet = New CustomerDataSet()
        Dim first As CustomerDataSet.CustomerRow = ds.Customer.AddCustomerRow("Ana", "Reyes", 28, "09170000001", 4100001, "1 Mabini Street", "Makati")
        Dim second As CustomerDataSet.CustomerRow = ds.Customer.AddCustomerRow("Ben", "Cruz", 41, "09170000002", 4100002, "2 Luna Street", "Pasig")
        ' No ID is passed to AddCustomerRow; the table numbers rows from 1 in the order they are
        ' added, so the second add gets 2.
        Assert.Equal(1, first.Customer_ID)
        Assert.Equal(2, second.Customer_ID)

        Dim found As CustomerDataSet.CustomerRow = ds.Customer.FindByCustomer_ID(2)
        Assert.Equal("Ben", found.First_Name)
        Assert.Equal("Cruz", found.Last_Name)
        Assert.Equal(41, found.Age)
        Assert.Equal("09170000002", found.Cellphone_No)
        Assert.Equal(4100002, found.Telephone_No)
        Assert.Equal("2 Luna Street", found.Street_Address)
        Assert.Equal("Pasig", found._City_Town)
        ' The property _City_Town reads the column whose name is City/Town. Reading by that name
        ' through the row indexer must give the same value, which ties the property to the column
        ' name.
        Assert.Equal(Of Object)("Pasig", found("City/Town"))

        ' Setting the typed property writes into the row held by the table, so a fresh lookup by
        ' key sees the new value.
        found._City_Town = "Taguig"
        Assert.Equal(Of Object)("Taguig", ds.Customer.FindByCustomer_ID(2)("City/Town"))
        ds.Customer.RemoveCustomerRow(first)
        Assert.Equal(1, ds.Customer.Count)
        ' FindByCustomer_ID returns Nothing for a key that is no longer present instead of
        ' throwing.
        Assert.Null(ds.Customer.FindByCustomer_ID(1))
    End Sub

    ''' <summary>
    ''' Same steps for cars, adding a decimal rate per day and a byte-array picture.
    ''' </summary>
    <Fact>
    Public Sub KeepsTheListOfCars()
        Dim ds As ListOfCarsDataSet = New ListOfCarsDataSet()
        Dim first As ListOfCarsDataSet.ListOfCarsRow = ds.ListOfCars.AddListOfCarsRow("ABC 1234", "Vios", "White", 3, 1500.5D, New Byte() {1, 2})
        Dim second As ListOfCarsDataSet.ListOfCarsRow = ds.ListOfCars.AddListOfCarsRow("XYZ 9876", "Innova", "Gray", 1, 2500.25D, New Byte() {255, 0, 7})
        Assert.Equal(1, first.Car_ID)
        Assert.Equal(2, second.Car_ID)

        Dim found As ListOfCarsDataSet.ListOfCarsRow = ds.ListOfCars.FindByCar_ID(2)
        Assert.Equal("XYZ 9876", found.Plate_No)
        Assert.Equal("Innova", found.Car_Name)
        Assert.Equal("Gray", found.Color)
        Assert.Equal(1, found.Quantity)
        Assert.Equal(2500.25D, found._Rent_Day)
        ' The comparison is between boxed objects, so it also checks that the Rent/Day column
        ' holds a Decimal, since a boxed Double would not be equal.
        Assert.Equal(Of Object)(2500.25D, found("Rent/Day"))
        ' Assert.Equal compares the arrays element by element, so this checks the stored bytes,
        ' not the array reference.
        Assert.Equal(New Byte() {255, 0, 7}, found.Picture)

        found.Quantity = 0
        ' A boxed Integer 0 equals the stored value only if the Quantity column holds Integer.
        Assert.Equal(Of Object)(0, ds.ListOfCars.FindByCar_ID(2)("Quantity"))
        ds.ListOfCars.RemoveListOfCarsRow(first)
        Assert.Equal(1, ds.ListOfCars.Count)
        Assert.Null(ds.ListOfCars.FindByCar_ID(1))
    End Sub

    ''' <summary>
    ''' Same steps for the account table keyed by User_ID.
    ''' </summary>
    <Fact>
    Public Sub KeepsTheAdminAccounts()
        Dim ds As AdminDataSet = New AdminDataSet()
        Dim first As AdminDataSet.AdminRow = ds.Admin.AddAdminRow("ana", "secret1", "Ana Reyes")
        Dim second As AdminDataSet.AdminRow = ds.Admin.AddAdminRow("ben", "secret2", "Ben Cruz")
        Assert.Equal(1, first.User_ID)
        Assert.Equal(2, second.User_ID)

        Dim found As AdminDataSet.AdminRow = ds.Admin.FindByUser_ID(2)
        Assert.Equal("ben", found.Username)
        Assert.Equal("secret2", found.Password)
        Assert.Equal("Ben Cruz", found.Full_Name)

        found.Password = "changed"
        ' The indexer is read with the column name Password, so this also pins the column name
        ' behind the typed property.
        Assert.Equal(Of Object)("changed", ds.Admin.FindByUser_ID(2)("Password"))
        ds.Admin.RemoveAdminRow(first)
        Assert.Equal(1, ds.Admin.Count)
        Assert.Null(ds.Admin.FindByUser_ID(1))
    End Sub

    ''' <summary>
    ''' Same steps for the return log, whose Car_ID is text: both "1" and "C-2" are accepted, unlike
    ''' the numeric Car_ID of the rent table.
    ''' </summary>
    <Fact>
    Public Sub KeepsTheLogOfReturnedCars()
        Dim ds As ReturnDataSet = New ReturnDataSet()
        Dim first As ReturnDataSet.ReturnRow = ds._Return.AddReturnRow("Ana", "Reyes", "1", "Vios", "ABC 1234", New Date(2026, 12, 1), New Date(2026, 12, 4), "admin")
        Dim second As ReturnDataSet.ReturnRow = ds._Return.AddReturnRow("Ben", "Cruz", "C-2", "Innova", "XYZ 9876", New Date(2026, 12, 2), New Date(2026, 12, 9), "clerk")
        Assert.Equal(1, first.Return_ID)
        Assert.Equal(2, second.Return_ID)
        ' The table is reached through _Return because Return is a Visual Basic keyword, but its
        ' TableName stays Return.
        Assert.Equal("Return", ds._Return.TableName)

        Dim found As ReturnDataSet.ReturnRow = ds._Return.FindByReturn_ID(2)
        Assert.Equal("Ben", found.First_Name)
        Assert.Equal("Cruz", found.Last_Name)
        Assert.Equal("C-2", found.Car_ID)
        Assert.Equal("Innova", found.Car_Name)
        Assert.Equal("XYZ 9876", found.Plate_No)
        Assert.Equal(New Date(2026, 12, 2), found.Date_Borrowed)
        Assert.Equal(New Date(2026, 12, 9), found.Date_Returned)
        Assert.Equal("clerk", found.Processed_By)

        found.Date_Returned = New Date(2026, 12, 10)
        Assert.Equal(Of Object)(New Date(2026, 12, 10), ds._Return.FindByReturn_ID(2)("Date_Returned"))
        ds._Return.RemoveReturnRow(first)
        Assert.Equal(1, ds._Return.Count)
        Assert.Null(ds._Return.FindByReturn_ID(1))
    End Sub

    ''' <summary>
    ''' Same steps for rentals, the widest row, which repeats the customer and car fields beside the
    ''' rental's own.
    ''' </summary>
    <Fact>
    Public Sub KeepsTheRentals()
        Dim ds As RentDataSet = New RentDataSet()
        ' Total_Due is passed in by the caller: 1500 times 2 days gives 3000 here, and 2500.5
        ' times 3 gives 7501.5 below.
        Dim first As RentDataSet.RentRow = ds.Rent.AddRentRow("Ana", "Reyes", 28, "09170000001", 4100001, "1 Mabini Street", "Makati", _
            1, "Vios", "ABC 1234", "White", New Date(2026, 12, 1), 1500D, 2, 3000D, "admin")
        Dim second As RentDataSet.RentRow = ds.Rent.AddRentRow("Ben", "Cruz", 41, "09170000002", 4100002, "2 Luna Street", "Pasig", _
            7, "Innova", "XYZ 9876", "Gray", New Date(2026, 12, 2), 2500.5D, 3, 7501.5D, "clerk")
        Assert.Equal(1, first.Rent_ID)
        Assert.Equal(2, second.Rent_ID)

        Dim found As RentDataSet.RentRow = ds.Rent.FindByRent_ID(2)
        Assert.Equal("Ben", found.First_Name)
        Assert.Equal("Cruz", found.Last_Name)
        Assert.Equal(41, found.Age)
        Assert.Equal("09170000002", found.Cellphone_No)
        Assert.Equal(4100002, found.Telephone_No)
        Assert.Equal("2 Luna Street", found.Street_Address)
        Assert.Equal("Pasig", found._City_Town)
        Assert.Equal(7, found.Car_ID)
        Assert.Equal("Innova", found.Car_Name)
        Assert.Equal("XYZ 9876", found.Plate_No)
        Assert.Equal("Gray", found.Color)
        Assert.Equal(New Date(2026, 12, 2), found._Date)
        ' _Date maps to the column named Date, again escaped because Date is a keyword.
        Assert.Equal(Of Object)(New Date(2026, 12, 2), found("Date"))
        Assert.Equal(2500.5D, found._Rent_Day)
        Assert.Equal(Of Object)(2500.5D, found("Rent/Day"))
        Assert.Equal(3, found.No_of_Days)
        Assert.Equal(7501.5D, found.Total_Due)
        Assert.Equal("clerk", found.Processed_By)

        found.No_of_Days = 4
        ' Only No_of_Days is changed; Total_Due is a separate column and is not checked after the
        ' edit.
        Assert.Equal(Of Object)(4, ds.Rent.FindByRent_ID(2)("No_of_Days"))
        ds.Rent.RemoveRentRow(first)
        Assert.Equal(1, ds.Rent.Count)
        Assert.Null(ds.Rent.FindByRent_ID(1))
    End Sub

    ''' <summary>
    ''' Checks that each typed dataset survives Clone, Copy, an XML round trip, XmlSerializer and
    ''' the binary formatter as its own derived type.
    ''' </summary>
    <Fact>
    Public Sub CopiesAndTransfersADataSet()
        For Each empty As DataSet In New DataSet() {New CustomerDataSet(), New ListOfCarsDataSet(), New AdminDataSet(), New ReturnDataSet(), New RentDataSet()}
            ' Clone and Copy must return the derived dataset type, not a plain DataSet, or the
            ' casts below would fail.
            Assert.IsType(empty.GetType(), empty.Clone())
            Assert.IsType(empty.GetType(), empty.Copy())
        Next

        Dim ds As ListOfCarsDataSet = New ListOfCarsDataSet()
        ds.ListOfCars.AddListOfCarsRow("ABC 1234", "Vios", "White", 3, 1500.5D, New Byte() {1, 2})
        ds.ListOfCars.AddListOfCarsRow("XYZ 9876", "Innova", "Gray", 1, 2500.25D, New Byte() {255, 0, 7})

        Dim clone As ListOfCarsDataSet = CType(ds.Clone(), ListOfCarsDataSet)
        ' Clone carries the schema only, so it has no rows, while Copy carries the schema and the
        ' rows.
        Assert.Equal(0, clone.ListOfCars.Count)
        Dim copy As ListOfCarsDataSet = CType(ds.Copy(), ListOfCarsDataSet)
        Assert.Equal("Innova", copy.ListOfCars.FindByCar_ID(2).Car_Name)

        Dim xml As StringWriter = New StringWriter()
        ' DataSet XML writes byte arrays as base64 text. Reading back with ReadSchema must restore
        ' the exact bytes and the decimal rate.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As ListOfCarsDataSet = New ListOfCarsDataSet()
        read.ReadXml(New StringReader(xml.ToString()), XmlReadMode.ReadSchema)
        Assert.Equal(New Byte() {255, 0, 7}, read.ListOfCars.FindByCar_ID(2).Picture)
        Assert.Equal(2500.25D, read.ListOfCars.FindByCar_ID(2)._Rent_Day)

        Dim serializer As Global.System.Xml.Serialization.XmlSerializer = New Global.System.Xml.Serialization.XmlSerializer(GetType(ListOfCarsDataSet))
        Dim text As StringWriter = New StringWriter()
        serializer.Serialize(text, ds)
        Dim deserialized As ListOfCarsDataSet = CType(serializer.Deserialize(New StringReader(text.ToString())), ListOfCarsDataSet)
        Assert.Equal("Gray", deserialized.ListOfCars.FindByCar_ID(2).Color)
        Assert.Equal(1500.5D, deserialized.ListOfCars.FindByCar_ID(1)._Rent_Day)

        ' With RemotingFormat set to Xml, the binary formatter carries the dataset's contents as
        ' XML inside the stream. The cast below succeeds only if deserializing rebuilds the typed
        ' class.
        ds.RemotingFormat = SerializationFormat.Xml
        Dim stream As MemoryStream = New MemoryStream()
        Dim formatter As Global.System.Runtime.Serialization.Formatters.Binary.BinaryFormatter = New Global.System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound after writing; without this, Deserialize would start reading at
        ' the end of the data.
        stream.Position = 0
        Dim transferred As ListOfCarsDataSet = CType(formatter.Deserialize(stream), ListOfCarsDataSet)
        Assert.Equal("XYZ 9876", transferred.ListOfCars.FindByCar_ID(2).Plate_No)
        Assert.Equal(New Byte() {1, 2}, transferred.ListOfCars.FindByCar_ID(1).Picture)
    End Sub

End Class
