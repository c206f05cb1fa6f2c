' Fills a NORTHWNDDataSet, prints its related rows, then saves it to XML and reads it back.
Module Program

    ''' <summary>
    ''' Returns the process exit code: 1 when no output path is given, 0 after the round trip; the
    ''' first argument is both the file written and the file read back.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: dotnet run --project example -- FILE.xml")
            Return 1
        End If

        ' Parent rows go in before their children, so each child's key value already has a
        ' matching parent when the related-row lookups below run.
        Dim ds As New NORTHWNDDataSet()
        ' CategoryID is left to auto-increment, so Beverages gets -1 and Condiments gets -2; the
        ' Nothing argument leaves Picture null.
        Dim beverages = ds.Categories.AddCategoriesRow("Beverages", "Soft drinks, coffees, teas, beers, and ales", Nothing)
        Dim condiments = ds.Categories.AddCategoriesRow("Condiments", "Sweet and savory sauces, relishes and spreads", Nothing)
        ' Positional values follow column order: Nothing for the auto-numbered ProductID, the
        ' name, Nothing for SupplierID, then the category's generated ID.
        ds.Products.Rows.Add(Nothing, "Chai", Nothing, beverages(ds.Categories.CategoryIDColumn))
        ds.Products.Rows.Add(Nothing, "Chang", Nothing, beverages(ds.Categories.CategoryIDColumn))
        ds.Products.Rows.Add(Nothing, "Aniseed Syrup", Nothing, condiments(ds.Categories.CategoryIDColumn))

        ' A detached typed row lets the two fields be set by name; CompanyName must be filled
        ' before Add or the table rejects the row as null.
        Dim alfki = CType(ds.Customers.NewRow(), CustomersRow)
        alfki.CustomerID = "ALFKI"
        alfki.CompanyName = "Alfreds Futterkiste"
        ds.Customers.Rows.Add(alfki)
        Dim regular = ds.CustomerDemographics.AddCustomerDemographicsRow("REGULAR", "Orders every month")
        ds.CustomerCustomerDemo.AddCustomerCustomerDemoRow(alfki, regular)

        ' Nothing in the first slot lets EmployeeID auto-number, so Fuller is -1; his ReportsTo
        ' stays null and marks him as the top of the chain.
        Dim fuller = CType(ds.Employees.Rows.Add(Nothing, "Fuller", "Andrew"), EmployeesRow)
        Dim davolio = CType(ds.Employees.NewRow(), EmployeesRow)
        davolio.LastName = "Davolio"
        davolio.FirstName = "Nancy"
        ' Pointing ReportsTo at -1 links Davolio to Fuller through the table's self-relation,
        ' which the report loop walks.
        davolio.ReportsTo = fuller.EmployeeID
        ds.Employees.Rows.Add(davolio)
        ' Both orders carry ALFKI's key and Davolio's ID (-2), so ALFKI's GetOrdersRows yields the
        ' two auto-numbered order IDs -1 and -2.
        ds.Orders.Rows.Add(Nothing, "ALFKI", davolio.EmployeeID, #8/25/1997#)
        ds.Orders.Rows.Add(Nothing, "ALFKI", davolio.EmployeeID, #10/3/1997#)

        ' Each category lists only the products whose CategoryID matches: Beverages gives "Chai,
        ' Chang" and Condiments gives "Aniseed Syrup".
        For Each category As CategoriesRow In ds.Categories
            Console.WriteLine($"Category {category(ds.Categories.CategoryNameColumn)}: {String.Join(", ", category.GetProductsRows().Select(Function(p) p("ProductName")))}")
        Next
        For Each customer As CustomersRow In ds.Customers
            Console.WriteLine($"Customer {customer.CustomerID} {customer.CompanyName}: orders {String.Join(", ", customer.GetOrdersRows().Select(Function(o) o(ds.Orders.OrderIDColumn)))}; " &
                              $"demographics {String.Join(", ", customer.GetCustomerCustomerDemoRows().Select(Function(d) d.CustomerTypeID))}")
        Next
        For Each employee As EmployeesRow In ds.Employees
            ' GetParentRow follows ReportsTo to the matching EmployeeID; for Fuller it returns
            ' Nothing, which prints "nobody".
            Dim manager = CType(employee.GetParentRow("FK_Employees_Employees"), EmployeesRow)
            Console.WriteLine($"Employee {employee.FirstName} {employee.LastName} reports to {If(manager Is Nothing, "nobody", manager.FirstName & " " & manager.LastName)}")
        Next

        ' WriteSchema writes the schema into the file next to the data, so the file describes its
        ' own tables.
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Dim copy As New NORTHWNDDataSet()
        ' ReadXml loads rows into the fresh dataset's existing typed tables.
        copy.ReadXml(args(0))
        Console.WriteLine($"Read back from {args(0)}:")
        For Each table As DataTable In copy.Tables
            ' Each table is found in the original dataset by the same name, so the two counts
            ' should match row for row.
            Console.WriteLine($"  {table.TableName}: {table.Rows.Count} rows (saved: {ds.Tables(table.TableName).Rows.Count})")
        Next
        Return 0
    End Function

End Module
