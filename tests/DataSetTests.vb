' Jobs 1 to 3: the store's records in a MedicalStoreDataSet, their relations, and saving, loading
' and passing the DataSet on.
Public Class DataSetTests
    ' A store with one record along each relation the tests follow.
    Private Shared Function NewStore() As MedicalStoreDataSet
        ' Rows are added parent first, and each child takes its parent row (the medicine takes the
        ' company's ID), so every relation the tests follow is set without a database.
        Dim store As New MedicalStoreDataSet()
        Dim designation = store.Designation.AddDesignationRow("D-1", "Pharmacist", 2)
        Dim employee = store.Employee.AddEmployeeRow("E-1", "Bilal Ahmed", designation, 3001112222, "Model Town, Lahore", "45000")
        Dim company = store.Company.AddCompanyRow("GSK", "GlaxoSmithKline", "Karachi", 2134567890, "Asif Traders")
        Dim medicine = store.Medicine.AddMedicineRow("PAN-500", "Panadol 500mg", company.ID, "35", New Date(2027, 6, 1), 1, "200")
        ' The sale's ID is given as 1, and AssertSameRecords finds it again by that ID after each
        ' round trip.
        store.CashSale.AddCashSaleRow(1, medicine, employee, New Date(2026, 12, 1, 10, 30, 0), "5", 2)
        Dim order = store.OrderPass.AddOrderPassRow(New Date(2026, 11, 20))
        Dim detail = store.OrderPassDetail.AddOrderPassDetailRow(company, order, medicine, 100)
        store.OrderReceived.AddOrderReceivedRow(1, detail, 100, "3500", New Date(2026, 11, 25))
        Return store
    End Function

    <Fact>
    Public Sub RecordsAreAddedFoundChangedAndRemovedWithTypedEvents()
        Dim store As New MedicalStoreDataSet()
        Dim changes As New List(Of String)
        Dim deleting As MedicalStoreDataSet.MedicineRow = Nothing
        ' The Changed handler logs each add and change by action and code. Deleting keeps the row
        ' about to go, and the test compares that row after RemoveMedicineRow.
        AddHandler store.Medicine.MedicineRowChanged, Sub(sender, e) changes.Add(e.Action.ToString() & " " & e.Row.Code)
        AddHandler store.Medicine.MedicineRowDeleting, Sub(sender, e) deleting = e.Row

        Dim panadol = store.Medicine.AddMedicineRow("PAN-500", "Panadol 500mg", 3, "35", New Date(2027, 6, 1), 4, "200")
        Dim brufen = store.Medicine.AddMedicineRow("BRU-400", "Brufen 400mg", 5, "60", New Date(2028, 1, 15), 6, "80")
        ' Rows not yet saved get negative IDs counting down from -1 in the order added, so
        ' FindByID(-1) is the first medicine.
        Assert.Equal({-1, -2}, {panadol.ID, brufen.ID})
        Dim found = store.Medicine.FindByID(-1)
        Assert.Same(panadol, found)
        Assert.Equal({"PAN-500", "Panadol 500mg", "35", "200"}, {found.Code, found.Name, found.UnitPrice, found.Quantity})
        Assert.Equal({3, 4}, {found.CompanyID, found.CategoryID})
        Assert.Equal(New Date(2027, 6, 1), found.ExpiryDate)

        panadol.UnitPrice = "38"
        Assert.Equal("38", store.Medicine.FindByID(-1).UnitPrice)
        store.Medicine.RemoveMedicineRow(brufen)
        Assert.Same(brufen, deleting)
        Assert.Null(store.Medicine.FindByID(-2))
        ' The removal adds no entry to this log, so it holds only the two adds and the one price
        ' change.
        Assert.Equal({"Add PAN-500", "Add BRU-400", "Change PAN-500"}, changes)
    End Sub

    <Fact>
    Public Sub TheDataSetsRulesRejectBadRecords()
        Dim store = NewStore()
        Dim medicine = store.Medicine(0)
        Dim employee = store.Employee(0)
        ' A second sale with ID 1 breaks the unique key, and a sale with no employee breaks a
        ' not-null column. A new code is refused with ArgumentException. The last two asserts
        ' check that none of the three left a change.
        Assert.Throws(Of ConstraintException)(Sub() store.CashSale.AddCashSaleRow(1, medicine, employee, Date.Today, "0", 1))
        Assert.Throws(Of NoNullAllowedException)(Sub() store.CashSale.AddCashSaleRow(2, medicine, Nothing, Date.Today, "0", 1))
        Assert.Throws(Of ArgumentException)(Sub() medicine.Code = "PANADOL-500")
        Assert.Equal(1, store.CashSale.Count)
        Assert.Equal("PAN-500", medicine.Code)
    End Sub

    <Fact>
    Public Sub RelationsLeadFromEachRecordToItsParentsAndChildren()
        Dim store = NewStore()
        Dim medicine = store.Medicine(0)
        Dim sale = store.CashSale(0)
        Dim detail = store.OrderPassDetail(0)

        Assert.Equal({medicine.ID, store.Employee(0).ID}, {sale.MedicineID, sale.EmployeeID})
        Assert.Same(medicine, sale.MedicineRow)
        Assert.Same(store.Employee(0), sale.EmployeeRow)
        Assert.Equal({sale}, medicine.GetCashSaleRows())
        Assert.Same(store.Designation(0), store.Employee(0).DesignationRow)
        Assert.Equal({store.Employee(0)}, store.Designation(0).GetEmployeeRows())
        Assert.Same(store.OrderPass(0), detail.OrderPassRow)
        Assert.Same(store.Company(0), detail.CompanyRow)
        Assert.Equal({store.OrderReceived(0)}, detail.GetOrderReceivedRows())
        Assert.Same(detail, store.OrderReceived(0).OrderPassDetailRow)

        ' Setting MedicineRow moves the sale to the new medicine, so the old medicine is left with
        ' no child sales.
        sale.MedicineRow = store.Medicine.AddMedicineRow("BRU-400", "Brufen 400mg", 1, "60", New Date(2028, 1, 15), 1, "80")
        Assert.Empty(medicine.GetCashSaleRows())
        Assert.Equal("Brufen 400mg", sale.MedicineRow.Name)
    End Sub

    <Fact>
    Public Sub XmlWithItsSchemaLoadsIntoANewDataSet()
        Dim xml As New StringWriter()
        ' WriteSchema puts the schema in the XML along with the rows, and ReadXml reads both into
        ' the empty typed DataSet.
        NewStore().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim loaded As New MedicalStoreDataSet()
        loaded.ReadXml(New StringReader(xml.ToString()))

        AssertSameRecords(loaded)
    End Sub

    <Fact>
    Public Sub XmlSerializerPassesTheTypedDataSetOn()
        Dim serializer As New XmlSerializer(GetType(MedicalStoreDataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, NewStore())
        Dim loaded = CType(serializer.Deserialize(New StringReader(xml.ToString())), MedicalStoreDataSet)

        AssertSameRecords(loaded)
    End Sub

    <Fact>
    Public Sub BinaryFormatterPassesTheTypedDataSetOn()
        Dim formatter As New BinaryFormatter()
        Dim bytes As New MemoryStream()
        formatter.Serialize(bytes, NewStore())
        ' The stream is rewound so that Deserialize starts at the first byte Serialize wrote.
        bytes.Position = 0
        Dim loaded = CType(formatter.Deserialize(bytes), MedicalStoreDataSet)

        AssertSameRecords(loaded)
    End Sub

    <Fact>
    Public Sub CloneKeepsTheSchemaAndCopyKeepsTheRecords()
        Dim store = NewStore()
        Dim clone = CType(store.Clone(), MedicalStoreDataSet)
        ' Clone copies the 13 tables and 12 relations but no rows. Copy, checked below, carries
        ' the rows as well.
        Assert.Equal({13, 12, 0, 0}, {clone.Tables.Count, clone.Relations.Count, clone.Medicine.Count, clone.CashSale.Count})

        AssertSameRecords(CType(store.Copy(), MedicalStoreDataSet))
    End Sub

    Private Shared Sub AssertSameRecords(loaded As MedicalStoreDataSet)
        ' Follows the sale to its medicine, to its employee and to that employee's designation,
        ' and the order detail to its received row. A load that dropped a relation or a row fails
        ' here.
        Dim sale = loaded.CashSale.FindByID(1)
        Assert.Equal("Panadol 500mg", sale.MedicineRow.Name)
        Assert.Equal(New Date(2026, 12, 1, 10, 30, 0), sale.SaleDate)
        Assert.Equal("Pharmacist", sale.EmployeeRow.DesignationRow.Name)
        ' Amount was given as the text "3500" and is turned back into a number with CInt.
        Assert.Equal(3500, CInt(loaded.OrderPassDetail(0).GetOrderReceivedRows()(0).Amount))
    End Sub
End Class
