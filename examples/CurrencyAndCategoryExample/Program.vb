''' <summary>
''' Fills a currency and a product category from DataTable rows, as a caller does with database rows,
''' and prints what each record then holds.
''' </summary>
Module Program
    Sub Main()
        ' Each column is named by the record's FieldName constant, so the row can be read by that
        ' same name below; those names are column names such as "num_doc" or "Name05", not the
        ' property names.
        Dim currencies As New DataTable()
        currencies.Columns.Add(CLS_CurrencyInfo.FieldName.Id, GetType(Integer))
        currencies.Columns.Add(CLS_CurrencyInfo.FieldName.Name, GetType(String))
        currencies.Columns.Add(CLS_CurrencyInfo.FieldName.Currency, GetType(String))
        currencies.Columns.Add(CLS_CurrencyInfo.FieldName.ExchangeRate, GetType(Double))
        ' Rows.Add puts the values into the columns in the order they were added and returns the
        ' new DataRow, so 1 lands in the key column and 17.25 in the exchange-rate column.
        Dim currencyRow As DataRow = currencies.Rows.Add(1, "US dollar", "USD", 17.25)

        Dim currency As New CLS_CurrencyInfo()
        ' The row returns each value as Object; CInt, CStr and CDbl convert it back, and a DBNull
        ' cell would throw InvalidCastException here.
        currency.Id = CInt(currencyRow(CLS_CurrencyInfo.FieldName.Id))
        currency.Name = CStr(currencyRow(CLS_CurrencyInfo.FieldName.Name))
        currency.Currency = CStr(currencyRow(CLS_CurrencyInfo.FieldName.Currency))
        currency.ExchangeRate = CDbl(currencyRow(CLS_CurrencyInfo.FieldName.ExchangeRate))
        Console.WriteLine("Currency {0}: {1} ({2}), rate {3}", currency.Id, currency.Name, currency.Currency, currency.ExchangeRate)

        Dim categories As New DataTable()
        categories.Columns.Add(CLS_ProductCategoryInfo.FieldName.Id, GetType(Integer))
        categories.Columns.Add(CLS_ProductCategoryInfo.FieldName.Code, GetType(String))
        categories.Columns.Add(CLS_ProductCategoryInfo.FieldName.Name, GetType(String))
        categories.Columns.Add(CLS_ProductCategoryInfo.FieldName.Parent, GetType(Integer))
        ' No Description or IsActive column is added, so the row holds only these four values.
        Dim categoryRow As DataRow = categories.Rows.Add(7, "BK", "Books", 3)

        Dim category As New CLS_ProductCategoryInfo()
        category.Id = CInt(categoryRow(CLS_ProductCategoryInfo.FieldName.Id))
        category.Code = CStr(categoryRow(CLS_ProductCategoryInfo.FieldName.Code))
        category.Name = CStr(categoryRow(CLS_ProductCategoryInfo.FieldName.Name))
        ' Reading 3 from the row overwrites the new record's ParentId default of -1.
        category.ParentId = CInt(categoryRow(CLS_ProductCategoryInfo.FieldName.Parent))
        ' IsActive is never read from the row, so the printed value is the record's own default,
        ' True.
        Console.WriteLine("Category {0}: {1} {2}, parent {3}, active {4}", category.Id, category.Code, category.Name, category.ParentId, category.IsActive)
    End Sub
End Module
