''' <summary>
''' Checks the NORTHWNDDataSet typed dataset through xUnit facts and one theory, each working on its
''' own dataset instance. Tests start either from an empty dataset or from the shared Filled helper,
''' which puts rows into all 13 tables and adds parents before the children that refer to them.
''' AssertTypedColumns runs after construction, after cloning and after every serialization route,
''' so typed column properties are known to stay bound to their own table's columns. The event tests
''' record one tuple per row event in a list and compare the whole sequence at the end, so both
''' order and the absence of extra events are checked.
''' </summary>
Public Class NORTHWNDDataSetTests

    <Fact>
    Public Sub NewDataSetHoldsTheThirteenTypedTablesAndTheirRelations()
        Dim ds As New NORTHWNDDataSet()
        ' Name, typed table, key columns (+ where the table numbers them -1, -2, ...), column count.
        Dim expected As (Name As String, Table As DataTable, Key As String, Columns As Integer)() = {
            ("Categories", ds.Categories, "CategoryID+", 4),
            ("CustomerCustomerDemo", ds.CustomerCustomerDemo, "CustomerID CustomerTypeID", 2),
            ("CustomerDemographics", ds.CustomerDemographics, "CustomerTypeID", 2),
            ("Customers", ds.Customers, "CustomerID", 11),
            ("Employees", ds.Employees, "EmployeeID+", 18),
            ("EmployeeTerritories", ds.EmployeeTerritories, "EmployeeID TerritoryID", 2),
            ("Order Details", ds.Order_Details, "OrderID ProductID", 5),
            ("Orders", ds.Orders, "OrderID+", 14),
            ("Products", ds.Products, "ProductID+", 10),
            ("Region", ds._Region, "RegionID", 2),
            ("Shippers", ds.Shippers, "ShipperID+", 3),
            ("Suppliers", ds.Suppliers, "SupplierID+", 12),
            ("Territories", ds.Territories, "TerritoryID", 3)}
        ' Matching the count to the 13 expected entries rules out extra tables; the loop then
        ' checks each expected one.
        Assert.Equal(expected.Length, ds.Tables.Count)
        For Each t In expected
            ' Assert.Same proves that the typed property is the very table registered under that
            ' name, including "Order Details" behind Order_Details and "Region" behind _Region.
            Assert.Same(t.Table, ds.Tables(t.Name))
            ' The key is described by joining primary-key column names with spaces, adding "+"
            ' only to a column that auto-increments with seed -1 and step -1. For example,
            ' Categories gives "CategoryID+" and the compound key of CustomerCustomerDemo gives
            ' "CustomerID CustomerTypeID".
            Assert.Equal(t.Key, String.Join(" ", t.Table.PrimaryKey.Select(Function(c) c.ColumnName & If(c.AutoIncrement AndAlso c.AutoIncrementSeed = -1 AndAlso c.AutoIncrementStep = -1, "+", ""))))
            Assert.Equal(t.Columns, t.Table.Columns.Count)
        Next
        ' Relations are compared in collection order, and Single() requires each relation to join
        ' exactly one parent column to one child column. The self-relation of Employees runs from
        ' EmployeeID to ReportsTo.
        Assert.Equal({
            "FK_CustomerCustomerDemo: CustomerDemographics.CustomerTypeID > CustomerCustomerDemo.CustomerTypeID",
            "FK_CustomerCustomerDemo_Customers: Customers.CustomerID > CustomerCustomerDemo.CustomerID",
            "FK_Employees_Employees: Employees.EmployeeID > Employees.ReportsTo",
            "FK_EmployeeTerritories_Employees: Employees.EmployeeID > EmployeeTerritories.EmployeeID",
            "FK_EmployeeTerritories_Territories: Territories.TerritoryID > EmployeeTerritories.TerritoryID",
            "FK_Order_Details_Orders: Orders.OrderID > Order Details.OrderID",
            "FK_Order_Details_Products: Products.ProductID > Order Details.ProductID",
            "FK_Orders_Customers: Customers.CustomerID > Orders.CustomerID",
            "FK_Orders_Employees: Employees.EmployeeID > Orders.EmployeeID",
            "FK_Orders_Shippers: Shippers.ShipperID > Orders.ShipVia",
            "FK_Products_Categories: Categories.CategoryID > Products.CategoryID",
            "FK_Products_Suppliers: Suppliers.SupplierID > Products.SupplierID",
            "FK_Territories_Region: Region.RegionID > Territories.RegionID"},
            ds.Relations.Cast(Of DataRelation)().Select(Function(r) $"{r.RelationName}: {r.ParentTable.TableName}.{r.ParentColumns.Single().ColumnName} > {r.ChildTable.TableName}.{r.ChildColumns.Single().ColumnName}"))
        AssertTypedColumns(ds)
    End Sub

    <Fact>
    Public Sub CategoriesAreAddedFoundAndRemovedWithTheirEvents()
        Dim ds As New NORTHWNDDataSet()
        ' Each handler records the event name, the action and the typed row, so the later sequence
        ' checks cover ordering as well as row identity.
        Dim seen As New List(Of (String, DataRowAction, CategoriesRow))
        AddHandler ds.Categories.CategoriesRowChanging, Sub(s, e) seen.Add(("Changing", e.Action, e.Row))
        AddHandler ds.Categories.CategoriesRowChanged, Sub(s, e) seen.Add(("Changed", e.Action, e.Row))
        AddHandler ds.Categories.CategoriesRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.Categories.CategoriesRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Action, e.Row))

        ' The typed add builds, fills and attaches the row in one call and returns it; CategoryID
        ' comes from the auto-increment.
        Dim beverages = ds.Categories.AddCategoriesRow("Beverages", "Soft drinks", New Byte() {1, 2, 3})
        ' A row from NewCategoriesRow stays detached until AddCategoriesRow, and setting a field
        ' on it records no event in the expected sequence.
        Dim condiments = ds.Categories.NewCategoriesRow()
        condiments(ds.Categories.CategoryNameColumn) = "Condiments"
        ds.Categories.AddCategoriesRow(condiments)
        ' Each add raises exactly one Changing and one Changed event with DataRowAction.Add, both
        ' carrying the same typed row.
        Assert.Equal({("Changing", DataRowAction.Add, beverages), ("Changed", DataRowAction.Add, beverages),
                      ("Changing", DataRowAction.Add, condiments), ("Changed", DataRowAction.Add, condiments)}, seen)

        ' Seed -1 and step -1 number the rows -1 for the first and -2 for the second.
        Assert.Equal({-1, -2}, {beverages(ds.Categories.CategoryIDColumn), condiments(ds.Categories.CategoryIDColumn)})
        Assert.Same(condiments, ds.Categories.FindByCategoryID(-2))
        Assert.Equal(2, ds.Categories.Count)
        ' The indexer is positional, so index 0 is the first row added.
        Assert.Same(beverages, ds.Categories(0))
        Assert.Equal(New Byte() {1, 2, 3}, beverages.Picture)
        Assert.True(condiments.IsDescriptionNull())
        Assert.True(condiments.IsPictureNull())
        ' Reading a null column through its typed property throws StrongTypingException instead of
        ' returning Nothing; the IsXNull methods are the way to test first.
        Assert.Throws(Of StrongTypingException)(Function() condiments.Picture)
        beverages.SetDescriptionNull()
        beverages.SetPictureNull()
        Assert.True(beverages.IsDescriptionNull() AndAlso beverages.IsPictureNull())

        ' The list is cleared so that the field changes from the SetXNull calls are left out of
        ' the removal check.
        seen.Clear()
        ' After removal the row no longer counts or matches a key lookup, and only a Deleting and
        ' Deleted pair with DataRowAction.Delete is raised.
        ds.Categories.RemoveCategoriesRow(beverages)
        Assert.Equal(1, ds.Categories.Count)
        Assert.Null(ds.Categories.FindByCategoryID(-1))
        Assert.Equal({("Deleting", DataRowAction.Delete, beverages), ("Deleted", DataRowAction.Delete, beverages)}, seen)
    End Sub

    <Fact>
    Public Sub CategoryNeedsANameOfAtMostFifteenCharacters()
        Dim ds As New NORTHWNDDataSet()
        ' A null CategoryName fails with NoNullAllowedException.
        Assert.Throws(Of NoNullAllowedException)(Function() ds.Categories.AddCategoriesRow(Nothing, "none", Nothing))
        ' "Sixteen letters!" is 16 characters, one more than the 15 the column accepts, so it
        ' fails with ArgumentException.
        Assert.Throws(Of ArgumentException)(Function() ds.Categories.AddCategoriesRow("Sixteen letters!", "long", Nothing))
        ' Neither rejected add leaves a row behind.
        Assert.Equal(0, ds.Categories.Count)
    End Sub

    <Fact>
    Public Sub CustomerDemographicsAreAddedFoundAndRemovedWithTheirEvents()
        Dim ds As New NORTHWNDDataSet()
        Dim seen As New List(Of (String, DataRowAction, CustomerDemographicsRow))
        AddHandler ds.CustomerDemographics.CustomerDemographicsRowChanging, Sub(s, e) seen.Add(("Changing", e.Action, e.Row))
        AddHandler ds.CustomerDemographics.CustomerDemographicsRowChanged, Sub(s, e) seen.Add(("Changed", e.Action, e.Row))
        AddHandler ds.CustomerDemographics.CustomerDemographicsRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.CustomerDemographics.CustomerDemographicsRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Action, e.Row))

        Dim vip = ds.CustomerDemographics.AddCustomerDemographicsRow("VIP", "Big spenders")
        Assert.Same(vip, ds.CustomerDemographics.FindByCustomerTypeID("VIP"))
        Assert.Equal("Big spenders", vip.CustomerDesc)
        ' Nulling a field on an attached row raises a Changing and Changed pair with
        ' DataRowAction.Change, as the final sequence shows.
        vip.SetCustomerDescNull()
        Assert.True(vip.IsCustomerDescNull())
        Assert.Throws(Of StrongTypingException)(Function() vip.CustomerDesc)
        ' A second "VIP" breaks the unique key; the expected list at the end holds no entries for
        ' this rejected add.
        Assert.Throws(Of ConstraintException)(Function() ds.CustomerDemographics.AddCustomerDemographicsRow("VIP", "again"))
        ds.CustomerDemographics.RemoveCustomerDemographicsRow(vip)

        Assert.Equal(0, ds.CustomerDemographics.Count)
        Assert.Equal({("Changing", DataRowAction.Add, vip), ("Changed", DataRowAction.Add, vip),
                      ("Changing", DataRowAction.Change, vip), ("Changed", DataRowAction.Change, vip),
                      ("Deleting", DataRowAction.Delete, vip), ("Deleted", DataRowAction.Delete, vip)}, seen)
    End Sub

    <Fact>
    Public Sub CustomerDemographicLinksJoinACustomerToADemographic()
        ' Filled already links ALFKI to VIP, and that link is the one row left at the end.
        Dim ds = Filled()
        Dim alfki = CType(ds.Customers.Rows.Find("ALFKI"), CustomersRow)
        Dim vip = ds.CustomerDemographics.FindByCustomerTypeID("VIP")
        ' A fresh demographic keeps the new link apart from the existing ALFKI–VIP pair.
        Dim small = ds.CustomerDemographics.AddCustomerDemographicsRow("SMALL", Nothing)
        Dim seen As New List(Of (String, DataRowAction, CustomerCustomerDemoRow))
        AddHandler ds.CustomerCustomerDemo.CustomerCustomerDemoRowChanging, Sub(s, e) seen.Add(("Changing", e.Action, e.Row))
        AddHandler ds.CustomerCustomerDemo.CustomerCustomerDemoRowChanged, Sub(s, e) seen.Add(("Changed", e.Action, e.Row))
        AddHandler ds.CustomerCustomerDemo.CustomerCustomerDemoRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.CustomerCustomerDemo.CustomerCustomerDemoRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Action, e.Row))

        ' The typed add takes the parent rows and copies their keys into the link, which Find, the
        ' key fields and the parent properties then confirm.
        Dim link = ds.CustomerCustomerDemo.AddCustomerCustomerDemoRow(alfki, small)
        Assert.Same(link, ds.CustomerCustomerDemo.FindByCustomerIDCustomerTypeID("ALFKI", "SMALL"))
        Assert.Equal(("ALFKI", "SMALL"), (link.CustomerID, link.CustomerTypeID))
        Assert.Same(alfki, link.CustomersRow)
        Assert.Same(small, link.CustomerDemographicsRow)
        ' The same customer and type pair again breaks the compound key.
        Assert.Throws(Of ConstraintException)(Function() ds.CustomerCustomerDemo.AddCustomerCustomerDemoRow(alfki, small))
        ' Assigning a parent row rewrites the matching key column. Each of these two assignments
        ' raises one Change pair, which gives the two Change pairs in the sequence.
        link.CustomersRow = CType(ds.Customers.Rows.Find("ANATR"), CustomersRow)
        link.CustomerDemographicsRow = vip
        Assert.Equal(("ANATR", "VIP"), (link.CustomerID, link.CustomerTypeID))
        ds.CustomerCustomerDemo.RemoveCustomerCustomerDemoRow(link)

        Assert.Equal({("Changing", DataRowAction.Add, link), ("Changed", DataRowAction.Add, link),
                      ("Changing", DataRowAction.Change, link), ("Changed", DataRowAction.Change, link),
                      ("Changing", DataRowAction.Change, link), ("Changed", DataRowAction.Change, link),
                      ("Deleting", DataRowAction.Delete, link), ("Deleted", DataRowAction.Delete, link)}, seen)
        ' Only the link from Filled remains.
        Assert.Equal(1, ds.CustomerCustomerDemo.Count)
    End Sub

    <Fact>
    Public Sub CustomerRowReadsBackEveryFieldAndItsNulls()
        Dim ds As New NORTHWNDDataSet()
        Dim c = CType(ds.Customers.NewRow(), CustomersRow)
        ' All eleven fields are set before the row is added.
        c.CustomerID = "ALFKI" : c.CompanyName = "Alfreds Futterkiste" : c.ContactName = "Maria Anders"
        c.ContactTitle = "Sales Representative" : c.Address = "Obere Str. 57" : c.City = "Berlin" : c._Region = "BE"
        c.PostalCode = "12209" : c.Country = "Germany" : c.Phone = "030-0074321" : c.Fax = "030-0076545"
        ds.Customers.Rows.Add(c)
        Assert.Equal({"ALFKI", "Alfreds Futterkiste", "Maria Anders", "Sales Representative", "Obere Str. 57", "Berlin", "BE", "12209", "Germany", "030-0074321", "030-0076545"},
                     {c.CustomerID, c.CompanyName, c.ContactName, c.ContactTitle, c.Address, c.City, c._Region, c.PostalCode, c.Country, c.Phone, c.Fax})
        ' All nine nullable fields report non-null after being set.
        Assert.False(c.IsContactNameNull() OrElse c.IsContactTitleNull() OrElse c.IsAddressNull() OrElse c.IsCityNull() OrElse c.Is_RegionNull() OrElse
                     c.IsPostalCodeNull() OrElse c.IsCountryNull() OrElse c.IsPhoneNull() OrElse c.IsFaxNull())

        c.SetContactNameNull() : c.SetContactTitleNull() : c.SetAddressNull() : c.SetCityNull() : c.Set_RegionNull()
        c.SetPostalCodeNull() : c.SetCountryNull() : c.SetPhoneNull() : c.SetFaxNull()
        Assert.Equal({True, True, True, True, True, True, True, True, True},
                     {c.IsContactNameNull(), c.IsContactTitleNull(), c.IsAddressNull(), c.IsCityNull(), c.Is_RegionNull(),
                      c.IsPostalCodeNull(), c.IsCountryNull(), c.IsPhoneNull(), c.IsFaxNull()})
        ' Once nulled, reading a field through its typed property throws instead of returning
        ' Nothing.
        Assert.Throws(Of StrongTypingException)(Function() c._Region)
        Assert.Throws(Of StrongTypingException)(Function() c.Fax)

        Dim nameless = CType(ds.Customers.NewRow(), CustomersRow)
        nameless.CustomerID = "ANATR"
        ' CompanyName left unset makes Add throw NoNullAllowedException.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Customers.Rows.Add(nameless))
    End Sub

    <Fact>
    Public Sub EmployeeRowReadsBackEveryFieldAndReportsThroughItsManager()
        Dim ds As New NORTHWNDDataSet()
        ' Nothing lets EmployeeID auto-number, giving -1, and the remaining fields stay null.
        Dim boss = CType(ds.Employees.Rows.Add(Nothing, "Fuller", "Andrew"), EmployeesRow)
        Dim e = CType(ds.Employees.NewRow(), EmployeesRow)
        e.LastName = "Davolio" : e.FirstName = "Nancy" : e.Title = "Sales Representative" : e.TitleOfCourtesy = "Ms."
        e.BirthDate = #12/8/1948# : e.HireDate = #5/1/1992# : e.Address = "507 - 20th Ave. E." : e.City = "Seattle"
        e._Region = "WA" : e.PostalCode = "98122" : e.Country = "USA" : e.HomePhone = "(206) 555-9857" : e.Extension = "5467"
        e.Photo = New Byte() {7, 8} : e.Notes = "Education includes a BA." : e.ReportsTo = boss.EmployeeID : e.PhotoPath = "nancy.bmp"
        ds.Employees.Rows.Add(e)

        ' The boss was added first, so the numbering gives the boss -1 and Davolio -2.
        Assert.Equal({-1, -2}, {boss.EmployeeID, e.EmployeeID})
        ' The values read back in column order; ReportsTo holds -1, the boss's ID.
        Assert.Equal(New Object() {-2, "Davolio", "Nancy", "Sales Representative", "Ms.", #12/8/1948#, #5/1/1992#, "507 - 20th Ave. E.", "Seattle",
                                   "WA", "98122", "USA", "(206) 555-9857", "5467", New Byte() {7, 8}, "Education includes a BA.", -1, "nancy.bmp"},
                     New Object() {e.EmployeeID, e.LastName, e.FirstName, e.Title, e.TitleOfCourtesy, e.BirthDate, e.HireDate, e.Address, e.City,
                                   e._Region, e.PostalCode, e.Country, e.HomePhone, e.Extension, e.Photo, e.Notes, e.ReportsTo, e.PhotoPath})
        ' The self-relation works in both directions: the boss's child rows are exactly Davolio,
        ' and Davolio's parent is the boss.
        Assert.Equal({e}, boss.GetChildRows("FK_Employees_Employees"))
        Assert.Same(boss, e.GetParentRow("FK_Employees_Employees"))
        ' The boss's ReportsTo is null, so its typed getter throws.
        Assert.Throws(Of StrongTypingException)(Function() boss.ReportsTo)
        ' A null LastName is rejected.
        Assert.Throws(Of NoNullAllowedException)(Function() ds.Employees.Rows.Add(Nothing, Nothing, "Janet"))
        ' With only two values, FirstName stays null and the row is rejected the same way.
        Assert.Throws(Of NoNullAllowedException)(Function() ds.Employees.Rows.Add(Nothing, "Leverling"))
    End Sub

    <Fact>
    Public Sub RowsGiveTheirRelatedRowsTyped()
        Dim ds = Filled()
        ' Beverages is -1 because Filled adds it before Condiments.
        Dim beverages = ds.Categories.FindByCategoryID(-1)
        Dim alfki = CType(ds.Customers.Rows.Find("ALFKI"), CustomersRow)
        Dim anatr = CType(ds.Customers.Rows.Find("ANATR"), CustomersRow)

        ' Child lookups come back typed, in insertion order: Chai then Chang.
        Dim products As ProductsRow() = beverages.GetProductsRows()
        Assert.Equal({"Chai", "Chang"}, products.Select(Function(p) p("ProductName")))
        Dim orders As OrdersRow() = alfki.GetOrdersRows()
        Assert.Equal({#7/4/1996#}, orders.Select(Function(o) o("OrderDate")))
        Assert.Equal({ds.CustomerCustomerDemo(0)}, alfki.GetCustomerCustomerDemoRows())
        Assert.Equal({ds.CustomerCustomerDemo(0)}, ds.CustomerDemographics.FindByCustomerTypeID("VIP").GetCustomerCustomerDemoRows())

        ' A parent with no children yields an empty array, not Nothing.
        Assert.Empty(ds.Categories.FindByCategoryID(-2).GetProductsRows())
        Assert.Empty(anatr.GetOrdersRows())
        Assert.Empty(anatr.GetCustomerCustomerDemoRows())
    End Sub

    <Fact>
    Public Sub ClonesAreTypedCopiesOfTheSchemaWithNoRows()
        Dim ds = Filled()
        ' Clone copies the schema only, and the copy stays castable to the typed dataset.
        Dim copy = CType(ds.Clone(), NORTHWNDDataSet)
        Assert.Equal(13, copy.Tables.Count)
        Assert.Equal(13, copy.Relations.Count)
        Assert.All(copy.Tables.Cast(Of DataTable)(), Sub(t) Assert.Empty(t.Rows))
        AssertTypedColumns(copy)

        ' A cloned table stays typed, and its typed column properties point at the clone's own
        ' columns, not the source's.
        Dim categories = CType(ds.Categories.Clone(), CategoriesDataTable)
        Assert.Empty(categories.Rows)
        Assert.Same(categories, categories.PictureColumn.Table)
        Assert.IsType(Of CategoriesRow)(categories.AddCategoriesRow("Seafood", Nothing, Nothing))
    End Sub

    <Theory>
    <InlineData("WriteXml", Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData("XmlSerializer", Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData("XmlSerializer", Data.SchemaSerializationMode.ExcludeSchema)>
    <InlineData("GetObjectData", Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData("GetObjectData", Data.SchemaSerializationMode.ExcludeSchema)>
    Public Sub SavedDataSetIsRestoredWithTypedRowsAndValues(way As String, mode As Data.SchemaSerializationMode)
        Dim ds = Filled()
        ' The mode is set before saving so each route runs with and without the schema included.
        ds.SchemaSerializationMode = mode
        Dim copy As NORTHWNDDataSet
        Select Case way
            Case "WriteXml"
                Dim saved As New MemoryStream()
                ds.WriteXml(saved, XmlWriteMode.WriteSchema)
                ' The stream is rewound, or ReadXml would start at the end and read nothing.
                saved.Position = 0
                copy = New NORTHWNDDataSet()
                copy.ReadXml(saved)
            Case "XmlSerializer"
                ' XmlSerializer serializes the dataset through its own XML methods rather than
                ' public properties.
                Dim serializer As New Xml.Serialization.XmlSerializer(GetType(NORTHWNDDataSet))
                Dim saved As New StringWriter()
                serializer.Serialize(saved, ds)
                copy = CType(serializer.Deserialize(New StringReader(saved.ToString())), NORTHWNDDataSet)
            Case Else
                ' GetObjectData fills a SerializationInfo by hand, and the non-public (info,
                ' context) constructor is then called by reflection, which rebuilds the dataset as
                ' binary deserialization would.
                Dim info As New Runtime.Serialization.SerializationInfo(GetType(NORTHWNDDataSet), New Runtime.Serialization.FormatterConverter())
                Dim context As New Runtime.Serialization.StreamingContext(Runtime.Serialization.StreamingContextStates.All)
                ds.GetObjectData(info, context)
                copy = CType(Activator.CreateInstance(GetType(NORTHWNDDataSet), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic,
                                                      Nothing, New Object() {info, context}, Nothing), NORTHWNDDataSet)
        End Select

        ' The relations have to come back too, or the related-row checks below would find nothing.
        Assert.Equal(13, copy.Relations.Count)
        AssertTypedColumns(copy)
        For Each t As DataTable In ds.Tables
            Dim restored = copy.Tables(t.TableName)
            ' Filled must populate every table, otherwise the row comparison would pass with
            ' nothing to compare.
            Assert.NotEmpty(t.Rows)
            ' The table class and the row class must both be restored, with the values compared
            ' row by row in order.
            Assert.Equal(t.GetType(), restored.GetType())
            Assert.Equal(t.Rows.Count, restored.Rows.Count)
            For i = 0 To t.Rows.Count - 1
                Assert.Equal(t.Rows(i).GetType(), restored.Rows(i).GetType())
                Assert.Equal(t.Rows(i).ItemArray, restored.Rows(i).ItemArray)
            Next
        Next
        Assert.Equal(#7/4/1996#, CDate(copy.Orders.Rows(0)("OrderDate")))
        Assert.Equal("Chai", CStr(copy.Products.Rows(0)("ProductName")))
        ' Navigating from the restored ALFKI to its one order shows the relation works on the
        ' copy's data.
        Assert.Single(CType(copy.Customers.Rows.Find("ALFKI"), CustomersRow).GetOrdersRows())
    End Sub

    <Fact>
    Public Sub TypedSchemasAddTheDataSetSchemaOnce()
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ' The dataset schema is requested twice, and a table schema once, into the same set.
        NORTHWNDDataSet.GetTypedDataSetSchema(schemas)
        NORTHWNDDataSet.GetTypedDataSetSchema(schemas)
        CategoriesDataTable.GetTypedTableSchema(schemas)
        ' All three calls leave one schema, registered under the dataset's namespace.
        Assert.Equal(1, schemas.Count)
        Assert.Equal(1, schemas.Schemas(New NORTHWNDDataSet().Namespace).Count)
    End Sub

    ' A dataset with rows in all 13 tables.
    Private Shared Function Filled() As NORTHWNDDataSet
        ' Parents come before children: categories, demographics, customers, employees, region,
        ' shippers and suppliers first, then the rows that refer to them.
        Dim ds As New NORTHWNDDataSet()
        Dim beverages = ds.Categories.AddCategoriesRow("Beverages", "Soft drinks", New Byte() {1, 2, 3})
        ds.Categories.AddCategoriesRow("Condiments", Nothing, Nothing)
        Dim vip = ds.CustomerDemographics.AddCustomerDemographicsRow("VIP", "Big spenders")
        ' The call takes all eleven Customers values in column order, with Region left null.
        Dim alfki = CType(ds.Customers.Rows.Add("ALFKI", "Alfreds Futterkiste", "Maria Anders", "Sales Representative", "Obere Str. 57",
                                                "Berlin", Nothing, "12209", "Germany", "030-0074321", "030-0076545"), CustomersRow)
        ' ANATR gets only its ID and name, and no orders or demographic links, so it covers the
        ' empty lookups.
        ds.Customers.Rows.Add("ANATR", "Ana Trujillo Emparedados y helados")
        ds.CustomerCustomerDemo.AddCustomerCustomerDemoRow(alfki, vip)
        ' ReportsTo is Nothing, which makes this employee the top of the chain.
        Dim boss = CType(ds.Employees.Rows.Add(Nothing, "Fuller", "Andrew", "Vice President, Sales", "Dr.", #2/19/1952#, #8/14/1992#,
                                               "908 W. Capital Way", "Tacoma", "WA", "98401", "USA", "(206) 555-9482", "3457", New Byte() {9}, "BTS", Nothing, "andrew.bmp"), EmployeesRow)
        ' The seventeenth value, at index 16, lands in ReportsTo, so Davolio reports to the boss
        ' (-1).
        ds.Employees.Rows.Add(Nothing, "Davolio", "Nancy", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, boss.EmployeeID)
        ' RegionID does not auto-increment, so the key 1 is given explicitly and then reused by
        ' the territory.
        ds._Region.Rows.Add(1, "Eastern")
        ds.Territories.Rows.Add("01581", "Westboro", 1)
        ds.EmployeeTerritories.Rows.Add(boss.EmployeeID, "01581")
        ' Rows.Add returns an untyped DataRow, so the generated ShipperID and SupplierID are read
        ' by column name.
        Dim shipper = ds.Shippers.Rows.Add(Nothing, "Speedy Express", "(503) 555-9831")
        Dim supplier = ds.Suppliers.Rows.Add(Nothing, "Exotic Liquids", "Charlotte Cooper", "Purchasing Manager", "49 Gilbert St.", "London",
                                             Nothing, "EC1 4SD", "UK", "(171) 555-2222", Nothing, Nothing)
        Dim chai = ds.Products.Rows.Add(Nothing, "Chai", supplier("SupplierID"), beverages(ds.Categories.CategoryIDColumn), "10 boxes x 20 bags", 18D, 39S, 0S, 10S, False)
        ds.Products.Rows.Add(Nothing, "Chang", supplier("SupplierID"), beverages(ds.Categories.CategoryIDColumn))
        ' The shipper's ID goes into the ShipVia column, which FK_Orders_Shippers ties to
        ' Shippers.
        Dim order = ds.Orders.Rows.Add(Nothing, "ALFKI", boss.EmployeeID, #7/4/1996#, #8/1/1996#, #7/16/1996#, shipper("ShipperID"), 32.38D,
                                       "Vins et alcools Chevalier", "59 rue de l'Abbaye", "Reims", Nothing, "51100", "France")
        ' The detail row's compound key pairs the new order's ID with Chai's product ID.
        ds.Order_Details.Rows.Add(order("OrderID"), chai("ProductID"), 14D, 12S, 0.1F)
        Return ds
    End Function

    ' Each typed XColumn property of each table is that table's column of the same name.
    Private Shared Sub AssertTypedColumns(ds As NORTHWNDDataSet)
        For Each t As DataTable In ds.Tables
            ' Each property whose name ends in "Column" has those six characters removed to get
            ' the column name, so PictureColumn is checked against Columns("Picture").
            For Each p In t.GetType().GetProperties().Where(Function(x) x.Name.EndsWith("Column"))
                Assert.Same(t.Columns(p.Name.Substring(0, p.Name.Length - 6)), p.GetValue(t))
            Next
        Next
    End Sub
End Class
