' Uses the data layer as the store's program does: adds a medicine, a customer and a cash sale,
' loads them into a MedicalStoreDataSet, changes the medicine's price and saves it.
Module Program
    Sub Main()
        Dim medicines As New MedicineTableAdapter()
        Dim customers As New CustomerTableAdapter()
        Dim cashSales As New CashSaleTableAdapter()
        Dim store As New MedicalStoreDataSet()

        medicines.Insert("PAN-500", "Panadol 500mg", 1, "35", Date.Today.AddYears(2), 1, "200")
        customers.Insert("C-001", "Ayesha Khan", "Female", 3001234567, "12 Mall Road, Lahore", "35202-1234567-8", "0")
        ' Insert passes no medicine ID, so the new medicine is read back by filling the table, and
        ' the last row loaded becomes the sale's medicine.
        medicines.Fill(store.Medicine)
        cashSales.Fill(store.CashSale)
        Dim medicine = store.Medicine(store.Medicine.Count - 1)
        ' Cash sales take their ID from the caller. The next ID is one past the largest loaded, or
        ' 1 for an empty table: with sales 1 and 4 stored it is 5.
        Dim saleID = If(store.CashSale.Count = 0, 1, store.CashSale.Max(Function(sale) sale.ID) + 1)
        cashSales.Insert(saleID, medicine.ID, 1, Date.Now, "0", 2)

        cashSales.Fill(store.CashSale)
        customers.Fill(store.Customer)
        medicine.UnitPrice = "38"
        ' Update writes only rows with pending changes, here the one price edit, and the count it
        ' returns is printed.
        Console.WriteLine("Medicine rows saved: " & medicines.Update(store.Medicine))

        For Each row In store.Medicine
            Console.WriteLine("Medicine {0}: {1} {2}, price {3}, expires {4:yyyy-MM-dd}", row.ID, row.Code, row.Name, row.UnitPrice, row.ExpiryDate)
        Next
        For Each row In store.Customer
            Console.WriteLine("Customer {0}: {1} {2}, {3}", row.ID, row.Number, row.Name, row.Phone)
        Next
        For Each row In store.CashSale
            Console.WriteLine("Cash sale {0}: {1} x {2} on {3:yyyy-MM-dd}", row.ID, row.Quantity, row.MedicineRow.Name, row.SaleDate)
        Next
    End Sub
End Module
