'''<summary>
'''Records one rental the way the desk program does, then prints it and writes the RentDataSet as XML.
'''</summary>
Module Program

    ''' <summary>
    ''' Each of the three datasets is separate and unlinked. The rental row gets the customer's and
    ''' car's field values passed in one by one, so later edits to those rows do not reach it.
    ''' </summary>
    Sub Main()
        Dim customers As CustomerDataSet = New CustomerDataSet()
        Dim customer As CustomerDataSet.CustomerRow = customers.Customer.AddCustomerRow("Maria", "Santos", 34, "09171234567", 5551234, "12 Rizal Street", "Quezon City")

        Dim cars As ListOfCarsDataSet = New ListOfCarsDataSet()
        ' An empty byte array is passed as the picture, so the car row holds zero bytes there
        ' rather than DBNull.
        Dim car As ListOfCarsDataSet.ListOfCarsRow = cars.ListOfCars.AddListOfCarsRow("ABC 1234", "Toyota Vios", "White", 3, 1500D, New Byte() {})

        Dim days As Integer = 3
        Dim rents As RentDataSet = New RentDataSet()
        ' Total due is worked out by the caller, not the table: 1500 a day times 3 days gives
        ' 4500. It must be passed together with the rate and days it came from.
        Dim rent As RentDataSet.RentRow = rents.Rent.AddRentRow(customer.First_Name, customer.Last_Name, customer.Age, customer.Cellphone_No, _
            customer.Telephone_No, customer.Street_Address, customer._City_Town, car.Car_ID, car.Car_Name, car.Plate_No, car.Color, _
            New Date(2026, 12, 15), car._Rent_Day, days, car._Rent_Day * days, "admin")

        ' Rent_ID is not an argument of AddRentRow; the table assigns it, so it is read back from
        ' the returned row and used as the lookup key.
        Dim found As RentDataSet.RentRow = rents.Rent.FindByRent_ID(rent.Rent_ID)
        Console.WriteLine("Rent {0}: {1} {2} rents {3} ({4}) on {5:yyyy-MM-dd}", found.Rent_ID, found.First_Name, found.Last_Name, found.Car_Name, found.Plate_No, found._Date)
        Console.WriteLine("{0} days at {1:0.00} a day: total due {2:0.00}, processed by {3}", found.No_of_Days, found._Rent_Day, found.Total_Due, found.Processed_By)

        ' WriteSchema puts the schema ahead of the rows, so a reader can rebuild the typed
        ' columns, including names such as Rent/Day, before loading data.
        rents.WriteXml(Console.Out, Global.System.Data.XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub

End Module
