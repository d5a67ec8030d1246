' Jobs 4 to 9: each TableAdapter loads, adds, changes and removes its table's rows in the database
' and saves a table's or a DataSet's pending changes. All tests share one database, so each works
' on rows of its own.
<Collection("Store database")>
Public Class TableAdapterTests
    ''' <summary>
    ''' A fixed time with no fraction of a second, so each date written and read back can be
    ''' compared exactly.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 12, 1, 9, 15, 30)

    <Fact>
    Public Sub MedicineIsInsertedChangedAndDeleted()
        Dim adapter As New MedicineTableAdapter()
        ' Insert returns the number of rows written, 1. It passes no ID, so the new row is found
        ' again by its code.
        Assert.Equal(1, adapter.Insert("M-INS", "Insulin", 2, "900", Day, 3, "40"))
        Dim row = adapter.GetData().Single(Function(m) m.Code = "M-INS")
        Assert.Equal({"Insulin", "900", "40"}, {row.Name, row.UnitPrice, row.Quantity})
        Assert.Equal({2, 3}, {row.CompanyID, row.CategoryID})
        Assert.Equal(Day, row.ExpiryDate)

        ' Update takes the new values first, then the row's ID and its original values. It changes
        ' the row only while those originals still match, as StaleOriginalsSaveNothing shows.
        Assert.Equal(1, adapter.Update("M-INS", "Insulin 10ml", 4, "950", Day.AddDays(1), 5, "35", row.ID, row.Code, row.Name, row.CompanyID, row.UnitPrice, row.ExpiryDate, row.CategoryID, row.Quantity))
        Dim changed = adapter.GetData().FindByID(row.ID)
        Assert.Equal({"Insulin 10ml", "950", "35"}, {changed.Name, changed.UnitPrice, changed.Quantity})
        Assert.Equal({4, 5}, {changed.CompanyID, changed.CategoryID})
        Assert.Equal(Day.AddDays(1), changed.ExpiryDate)

        ' Delete takes the ID together with the values read back after the update.
        Assert.Equal(1, adapter.Delete(changed.ID, changed.Code, changed.Name, changed.CompanyID, changed.UnitPrice, changed.ExpiryDate, changed.CategoryID, changed.Quantity))
        Assert.Null(adapter.GetData().FindByID(row.ID))
    End Sub

    <Fact>
    Public Sub MedicineTableChangesAreSaved()
        Dim adapter As New MedicineTableAdapter()
        ' Both rows are written first so that the table filled below has one row to change and one
        ' to delete, besides the new one.
        adapter.Insert("M-CHG", "Augmentin", 1, "400", Day, 1, "10")
        adapter.Insert("M-DEL", "Arinac", 1, "90", Day, 1, "10")
        Dim table As New MedicalStoreDataSet.MedicineDataTable()
        adapter.Fill(table)
        ' The added row starts with a negative ID. Update replaces it with the ID the database
        ' gives, which is why added.ID is positive afterwards.
        Dim added = table.AddMedicineRow("M-ADD", "Flagyl", 1, "70", Day, 1, "30")
        table.Single(Function(m) m.Code = "M-CHG").UnitPrice = "420"
        Dim deleted = table.Single(Function(m) m.Code = "M-DEL")
        ' The ID is kept before Delete because a deleted row's current values can no longer be
        ' read.
        Dim deletedID = deleted.ID
        deleted.Delete()

        ' One insert, one update and one delete are pending, so Update sends each of them and
        ' returns 3.
        Assert.Equal(3, adapter.Update(table))
        Dim saved = adapter.GetData()
        Assert.True(added.ID > 0)
        Assert.Equal("Flagyl", saved.FindByID(added.ID).Name)
        Assert.Equal("420", saved.Single(Function(m) m.Code = "M-CHG").UnitPrice)
        Assert.Null(saved.FindByID(deletedID))
    End Sub

    <Fact>
    Public Sub CustomerIsInsertedChangedAndDeleted()
        Dim adapter As New CustomerTableAdapter()
        Assert.Equal(1, adapter.Insert("C-INS", "Ayesha Khan", "Female", 3001234567, "Mall Road", "35202-1", "500"))
        Dim row = adapter.GetData().Single(Function(c) c.Number = "C-INS")
        Assert.Equal({"Ayesha Khan", "Female", "Mall Road", "35202-1", "500"}, {row.Name, row.Gender, row.Address, row.CNIC, row.Credit})
        Assert.Equal(3001234567, row.Phone)

        ' After the originals, Customer's Update takes the row's ID once more as its last
        ' argument.
        Assert.Equal(1, adapter.Update("C-INS", "Ayesha Ali", "Female", 3217654321, "Gulberg", "35202-2", "750", row.ID, row.Number, row.Name, row.Gender, row.Phone, row.Address, row.CNIC, row.Credit, row.ID))
        Dim changed = adapter.GetData().FindByID(row.ID)
        Assert.Equal({"Ayesha Ali", "Gulberg", "35202-2", "750"}, {changed.Name, changed.Address, changed.CNIC, changed.Credit})
        Assert.Equal(3217654321, changed.Phone)

        Assert.Equal(1, adapter.Delete(changed.ID, changed.Number, changed.Name, changed.Gender, changed.Phone, changed.Address, changed.CNIC, changed.Credit))
        Assert.Null(adapter.GetData().FindByID(row.ID))
    End Sub

    <Fact>
    Public Sub CustomerChangesInADataSetAreSaved()
        Dim adapter As New CustomerTableAdapter()
        adapter.Insert("C-CHG", "Usman", "Male", 3001, "Johar Town", "1", "0")
        adapter.Insert("C-DEL", "Hina", "Female", 3002, "DHA", "2", "0")
        Dim store As New MedicalStoreDataSet()
        adapter.Fill(store.Customer)
        Dim added = store.Customer.AddCustomerRow("C-ADD", "Sana", "Female", 3003, "Cantt", "3", "100")
        store.Customer.Single(Function(c) c.Number = "C-CHG").Credit = "250"
        Dim deleted = store.Customer.Single(Function(c) c.Number = "C-DEL")
        Dim deletedID = deleted.ID
        deleted.Delete()

        ' Given the whole DataSet, Update saves the Customer table's three pending changes.
        Assert.Equal(3, adapter.Update(store))
        Dim saved = adapter.GetData()
        Assert.True(added.ID > 0)
        Assert.Equal("Sana", saved.FindByID(added.ID).Name)
        Assert.Equal("250", saved.Single(Function(c) c.Number = "C-CHG").Credit)
        Assert.Null(saved.FindByID(deletedID))
    End Sub

    <Fact>
    Public Sub CashSaleIsInsertedChangedAndDeleted()
        Dim adapter As New CashSaleTableAdapter()
        ' Cash sales take their ID from the caller, here 101, so FindByID works straight after the
        ' insert.
        Assert.Equal(1, adapter.Insert(101, 7, 2, Day, "5", 3))
        Dim row = adapter.GetData().FindByID(101)
        Assert.Equal({7, 2, 3}, {row.MedicineID, row.EmployeeID, row.Quantity})
        Assert.Equal(Day, row.SaleDate)
        Assert.Equal("5", row.Discount)

        ' This update moves the row from ID 101 to 102: the new values, new ID included, come
        ' first, then the originals that pick the row.
        Assert.Equal(1, adapter.Update(102, 8, 4, Day.AddHours(1), "10", 6, 101, 7, 2, Day, "5", 3))
        Dim changed = adapter.GetData().FindByID(102)
        Assert.Equal({8, 4, 6}, {changed.MedicineID, changed.EmployeeID, changed.Quantity})
        Assert.Equal(Day.AddHours(1), changed.SaleDate)
        Assert.Equal("10", changed.Discount)

        Assert.Equal(1, adapter.Delete(102, 8, 4, Day.AddHours(1), "10", 6))
        ' Neither ID is left: the update moved the row off 101, and the delete removed 102.
        Assert.Empty(adapter.GetData().Where(Function(s) s.ID = 101 OrElse s.ID = 102))
    End Sub

    <Fact>
    Public Sub CashSaleTableChangesAreSaved()
        Dim adapter As New CashSaleTableAdapter()
        adapter.Insert(111, 1, 1, Day, "0", 1)
        adapter.Insert(112, 1, 1, Day, "0", 1)
        Dim table = adapter.GetData()
        ' NewCashSaleRow gives a detached row. Every field, ID 113 included since Insert takes the
        ' cash sale's ID, is set before AddCashSaleRow puts the row in the table.
        Dim added = table.NewCashSaleRow()
        added.ID = 113 : added.MedicineID = 5 : added.EmployeeID = 6 : added.SaleDate = Day : added.Discount = "0" : added.Quantity = 1
        table.AddCashSaleRow(added)
        table.FindByID(111).Quantity = 9
        table.FindByID(112).Delete()

        Assert.Equal(3, adapter.Update(table))
        Dim saved = adapter.GetData()
        Assert.Equal({5, 6}, {saved.FindByID(113).MedicineID, saved.FindByID(113).EmployeeID})
        Assert.Equal(9, saved.FindByID(111).Quantity)
        Assert.Null(saved.FindByID(112))
    End Sub

    <Fact>
    Public Sub CreditSaleIsInsertedChangedAndDeleted()
        Dim adapter As New CreditSaleTableAdapter()
        Assert.Equal(1, adapter.Insert(201, 7, 3, 2, Day, "5", 4))
        Dim row = adapter.GetData().FindByID(201)
        Assert.Equal({7, 3, 2, 4}, {row.MedicineID, row.CustomerID, row.EmployeeID, row.Quantity})
        Assert.Equal(Day, row.SaleDate)
        Assert.Equal("5", row.Discount)

        ' Unlike the cash sale's, this Update takes no new ID. The new values start with the
        ' medicine, and the row keeps ID 201.
        Assert.Equal(1, adapter.Update(8, 9, 2, Day.AddDays(2), "15", 5, 201, 7, 3, 2, Day, "5", 4))
        Dim changed = adapter.GetData().FindByID(201)
        Assert.Equal({8, 9, 2, 5}, {changed.MedicineID, changed.CustomerID, changed.EmployeeID, changed.Quantity})
        Assert.Equal(Day.AddDays(2), changed.SaleDate)
        Assert.Equal("15", changed.Discount)

        Assert.Equal(1, adapter.Delete(201, 8, 9, 2, Day.AddDays(2), "15", 5))
        Assert.Null(adapter.GetData().FindByID(201))
    End Sub

    <Fact>
    Public Sub CreditSaleRowsAreSaved()
        Dim adapter As New CreditSaleTableAdapter()
        adapter.Insert(211, 1, 1, 1, Day, "0", 1)
        adapter.Insert(212, 1, 1, 1, Day, "0", 1)
        Dim table = adapter.GetData()
        Dim added = table.NewCreditSaleRow()
        added.ID = 213 : added.MedicineID = 4 : added.CustomerID = 5 : added.EmployeeID = 6 : added.SaleDate = Day : added.Discount = "0" : added.Quantity = 2
        table.AddCreditSaleRow(added)
        Dim changed = table.FindByID(211)
        changed.Discount = "20"
        Dim deleted = table.FindByID(212)
        deleted.Delete()

        ' Given an array, Update saves only the rows in it, here the three pending ones, one of
        ' each kind.
        Assert.Equal(3, adapter.Update(New DataRow() {added, changed, deleted}))
        Dim saved = adapter.GetData()
        Assert.Equal({4, 5, 6, 2}, {saved.FindByID(213).MedicineID, saved.FindByID(213).CustomerID, saved.FindByID(213).EmployeeID, saved.FindByID(213).Quantity})
        Assert.Equal("20", saved.FindByID(211).Discount)
        Assert.Null(saved.FindByID(212))
    End Sub

    <Fact>
    Public Sub OrderPassDetailIsInsertedChangedAndDeleted()
        Dim adapter As New OrderPassDetailTableAdapter()
        ' The arguments are company, order pass, medicine and quantity. The detail's own ID is not
        ' passed, so the row is found by its order pass 501.
        Assert.Equal(1, adapter.Insert(3, 501, 7, 100))
        Dim row = adapter.GetData().Single(Function(d) d.OrderPassID = 501)
        Assert.Equal({3, 7, 100}, {row.CompanyID, row.MedicineID, row.Quantity})

        ' As with customers, the row's ID is passed once more after the originals.
        Assert.Equal(1, adapter.Update(4, 501, 8, 120, row.ID, row.CompanyID, row.OrderPassID, row.MedicineID, row.Quantity, row.ID))
        Dim changed = adapter.GetData().FindByID(row.ID)
        Assert.Equal({4, 501, 8, 120}, {changed.CompanyID, changed.OrderPassID, changed.MedicineID, changed.Quantity})

        Assert.Equal(1, adapter.Delete(row.ID, 4, 501, 8, 120))
        Assert.Null(adapter.GetData().FindByID(row.ID))
    End Sub

    <Fact>
    Public Sub OrderPassDetailChangesInADataSetAreSaved()
        Dim adapter As New OrderPassDetailTableAdapter()
        adapter.Insert(1, 511, 1, 10)
        adapter.Insert(1, 512, 1, 10)
        Dim store As New MedicalStoreDataSet()
        adapter.Fill(store.OrderPassDetail)
        Dim added = store.OrderPassDetail.NewOrderPassDetailRow()
        ' Order pass 513 marks this row so it can be picked out after the save, and its own ID is
        ' left to the database.
        added.CompanyID = 2 : added.OrderPassID = 513 : added.MedicineID = 3 : added.Quantity = 30
        store.OrderPassDetail.AddOrderPassDetailRow(added)
        store.OrderPassDetail.Single(Function(d) d.OrderPassID = 511).Quantity = 15
        Dim deleted = store.OrderPassDetail.Single(Function(d) d.OrderPassID = 512)
        Dim deletedID = deleted.ID
        deleted.Delete()

        Assert.Equal(3, adapter.Update(store))
        Dim saved = adapter.GetData()
        Assert.True(added.ID > 0)
        Assert.Equal(513, saved.FindByID(added.ID).OrderPassID)
        Assert.Equal(15, saved.Single(Function(d) d.OrderPassID = 511).Quantity)
        Assert.Null(saved.FindByID(deletedID))
    End Sub

    <Fact>
    Public Sub ReturnIsInsertedChangedAndDeleted()
        Dim adapter As New ReturnTableAdapter()
        ' The arguments are medicine ID, date, reason and quantity. Returns are told apart by
        ' their medicine IDs, 601 to 613, 701 and 702, which no other test in this class uses.
        Assert.Equal(1, adapter.Insert(601, Day, "Expired", 2))
        Dim row = adapter.GetData().Single(Function(r) r.MedicineID = 601)
        Assert.Equal("Expired", row.Reason)
        Assert.Equal(Day, row.ReturnDate)
        Assert.Equal(2, row.Quantity)

        ' The new medicine, date, reason and quantity come first, then the ID and the original
        ' medicine, date and quantity. The reason is not among the originals.
        Assert.Equal(1, adapter.Update(601, Day.AddDays(3), "Broken seal", 3, row.ID, row.MedicineID, row.ReturnDate, row.Quantity))
        Dim changed = adapter.GetData().FindByID(row.ID)
        Assert.Equal("Broken seal", changed.Reason)
        Assert.Equal(Day.AddDays(3), changed.ReturnDate)
        Assert.Equal(3, changed.Quantity)

        Assert.Equal(1, adapter.Delete(row.ID, 601, Day.AddDays(3), 3))
        Assert.Null(adapter.GetData().FindByID(row.ID))
    End Sub

    <Fact>
    Public Sub ReturnRowsAreSavedOneByOne()
        Dim adapter As New ReturnTableAdapter()
        adapter.Insert(611, Day, "Wrong item", 1)
        adapter.Insert(612, Day, "Damaged", 1)
        Dim table = adapter.GetData()
        Dim added = table.NewReturnRow()
        added.MedicineID = 613 : added.ReturnDate = Day : added.Reason = "Recalled" : added.Quantity = 4
        table.AddReturnRow(added)
        table.Single(Function(r) r.MedicineID = 611).Quantity = 2
        Dim deleted = table.Single(Function(r) r.MedicineID = 612)
        Dim deletedID = deleted.ID
        deleted.Delete()

        ' Each call here saves one row and reports 1. After the first save the added row is no
        ' longer pending, so the only Modified row left is medicine 611's.
        Assert.Equal(1, adapter.Update(added))
        Assert.Equal(1, adapter.Update(table.Single(Function(r) r.RowState = DataRowState.Modified)))
        Assert.Equal(1, adapter.Update(deleted))
        Dim saved = adapter.GetData()
        Assert.True(added.ID > 0)
        Assert.Equal("Recalled", saved.FindByID(added.ID).Reason)
        Assert.Equal(2, saved.Single(Function(r) r.MedicineID = 611).Quantity)
        Assert.Null(saved.FindByID(deletedID))
    End Sub

    <Fact>
    Public Sub StaleOriginalsSaveNothing()
        Dim adapter As New MedicineTableAdapter()
        adapter.Insert("M-OLD", "Disprin", 1, "20", Day, 1, "50")
        Dim first = adapter.GetData()
        Dim second = adapter.GetData()
        Dim row = first.Single(Function(m) m.Code = "M-OLD")
        ' The original price passed is 19 while the database holds 20, so no row matches, 0 rows
        ' change and no exception is thrown.
        Assert.Equal(0, adapter.Update(row.Code, row.Name, 1, "25", row.ExpiryDate, 1, row.Quantity, row.ID, row.Code, row.Name, row.CompanyID, "19", row.ExpiryDate, row.CategoryID, row.Quantity))

        row.UnitPrice = "22"
        ' Saving the first table moves the price from 20 to 22. The second table still holds 20 as
        ' its original, so its save matches no row and throws DBConcurrencyException, which leaves
        ' 22 in place.
        Assert.Equal(1, adapter.Update(first))
        second.FindByID(row.ID).UnitPrice = "24"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(second))
        Assert.Equal("22", adapter.GetData().FindByID(row.ID).UnitPrice)
    End Sub

    <Fact>
    Public Sub ARequiredTextOfNothingIsRefused()
        Dim adapter As New CustomerTableAdapter()
        ' The exception names the Name parameter, and no customer C-NUL is stored.
        Dim refused = Assert.Throws(Of ArgumentNullException)(Sub() adapter.Insert("C-NUL", Nothing, "Male", 3004, "Iqbal Town", "4", "0"))
        Assert.Equal("Name", refused.ParamName)
        Assert.Empty(adapter.GetData().Where(Function(c) c.Number = "C-NUL"))
    End Sub

    <Fact>
    Public Sub TheDatabaseRefusesASecondCashSaleWithTheSameID()
        Dim adapter As New CashSaleTableAdapter()
        adapter.Insert(301, 1, 1, Day, "0", 1)
        ' The database refuses the second ID 301 with an SqlException, and the first row keeps
        ' medicine 1.
        Assert.Throws(Of SqlException)(Sub() adapter.Insert(301, 2, 2, Day, "0", 2))
        Assert.Equal(1, adapter.GetData().FindByID(301).MedicineID)
    End Sub

    <Fact>
    Public Sub FillKeepsTheTablesRowsOnlyWhenClearBeforeFillIsFalse()
        Dim adapter As New ReturnTableAdapter()
        adapter.Insert(701, Day, "Overstock", 1)
        Dim table As New MedicalStoreDataSet.ReturnDataTable()
        Dim unsaved = table.NewReturnRow()
        unsaved.MedicineID = 702 : unsaved.ReturnDate = Day : unsaved.Reason = "Not yet saved" : unsaved.Quantity = 1
        table.AddReturnRow(unsaved)

        ' With ClearBeforeFill False, the loaded row joins the unsaved one. Set back to True, Fill
        ' empties the table first, so the unsaved row is gone.
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.Equal({1, 1}, {table.Where(Function(r) r.MedicineID = 701).Count(), table.Where(Function(r) r.MedicineID = 702).Count()})
        adapter.ClearBeforeFill = True
        adapter.Fill(table)
        Assert.Equal({1, 0}, {table.Where(Function(r) r.MedicineID = 701).Count(), table.Where(Function(r) r.MedicineID = 702).Count()})
    End Sub
End Class
