''' <summary>
''' One test a record: the columns its FieldName class gives and the values a new record starts with.
''' </summary>
Public Class RecordTests

    <Fact>
    Public Sub ContactUser_KeyIsNumDoc_OtherColumnsNamedAfterProperties_NewValuesAsDocumented()
        ' GetFields on the nested FieldName class returns its public constants; GetValue(Nothing)
        ' reads each one because constants need no instance.
        For Each column As FieldInfo In GetType(CLS_ContactUserInfo.FieldName).GetFields()
            Dim expected As String = column.Name
            ' Only the key breaks the rule that a column is named after its field, so a field Id
            ' is expected to hold "num_doc".
            If column.Name = "Id" Then expected = "num_doc"
            ' A field named "prueba" must hold the empty string rather than its own name.
            If column.Name = "prueba" Then expected = ""
            Assert.Equal(expected, CStr(column.GetValue(Nothing)))
        Next

        Dim contact As New CLS_ContactUserInfo()
        ' These three String properties start as Nothing; every other String property must start
        ' as "".
        Dim startsAsNothing() As String = {"DirectoryCode", "Empresa", "Notas"}
        For Each prop As PropertyInfo In GetType(CLS_ContactUserInfo).GetProperties()
            Dim value As Object = prop.GetValue(contact)
            ' The property's Type selects the expected default: 0 for Integer, False for Boolean
            ' and Date.MinValue for Date.
            Select Case prop.PropertyType
                Case GetType(String)
                    ' Equal(Of Object) compares the boxed values, so Nothing and "" count as
                    ' different.
                    Assert.Equal(Of Object)(If(startsAsNothing.Contains(prop.Name), Nothing, ""), value)
                Case GetType(Integer)
                    Assert.Equal(Of Object)(0, value)
                Case GetType(Boolean)
                    Assert.Equal(Of Object)(False, value)
                Case GetType(Date)
                    Assert.Equal(Of Object)(Date.MinValue, value)
                ' A property of any other type fails the test, so a new property type needs a new
                ' Case here.
                Case Else
                    Assert.Fail(prop.Name & " has an unexpected type")
            End Select
        Next
    End Sub

    <Fact>
    Public Sub Currency_KeyIsNumDoc_ColumnsEndIn05_NewRateIsZero()
        ' String comparison is case-sensitive, so this key must be lowercase "num_doc", while the
        ' category and reader keys must be "NUM_DOC".
        Assert.Equal("num_doc", CLS_CurrencyInfo.FieldName.Id)
        Assert.Equal("Name05", CLS_CurrencyInfo.FieldName.Name)
        Assert.Equal("Currency05", CLS_CurrencyInfo.FieldName.Currency)
        Assert.Equal("ExchangeRate05", CLS_CurrencyInfo.FieldName.ExchangeRate)

        Dim currency As New CLS_CurrencyInfo()
        Assert.Equal(0.0, currency.ExchangeRate)
        Assert.Equal("", currency.Name)
    End Sub

    <Fact>
    Public Sub ProductCategory_KeyIsUpperNumDoc_ParentColumnIsParent01_NewIsActiveRootCategory()
        Assert.Equal("NUM_DOC", CLS_ProductCategoryInfo.FieldName.Id)
        Assert.Equal("Code01", CLS_ProductCategoryInfo.FieldName.Code)
        Assert.Equal("Name01", CLS_ProductCategoryInfo.FieldName.Name)
        Assert.Equal("Description01", CLS_ProductCategoryInfo.FieldName.Description)
        Assert.Equal("Parent01", CLS_ProductCategoryInfo.FieldName.Parent)
        Assert.Equal("IsActive01", CLS_ProductCategoryInfo.FieldName.IsActive)

        Dim category As New CLS_ProductCategoryInfo()
        ' A new category starts with ParentId -1 rather than 0, which the test name calls a root
        ' category.
        Assert.Equal(-1, category.ParentId)
        Assert.True(category.IsActive)
    End Sub

    <Fact>
    Public Sub ReaderConfiguration_KeysAreNumDoc_LinkColumnsCarryTheirParentsName()
        Assert.Equal("NUM_DOC", CLS_eV2BReaderConfig_Info.FieldName.Id)
        Assert.Equal("NUM_DOC", CLS_eV2BReaderBookConfig_Info.FieldName.Id)
        Assert.Equal("NUM_DOC", CLS_eV2BReaderFieldConfig_Info.FieldName.Id)
        Assert.Equal("NUM_DOC", CLS_eV2BReaderFieldValidation_Info.FieldName.Id)
        Assert.Equal("NUM_DOC", CLS_eV2BReaderValueReplaceConfig_Info.FieldName.Id)

        ' Each link column takes the name of the parent record type plus "Id"; both the validation
        ' and the value-replace records link to the field configuration.
        Assert.Equal("eV2BReaderConfigId", CLS_eV2BReaderBookConfig_Info.FieldName.eV2BReaderConfigId)
        Assert.Equal("eV2BReaderBookConfigId", CLS_eV2BReaderFieldConfig_Info.FieldName.eV2BReaderBookConfigId)
        Assert.Equal("eV2BReaderFieldConfigId", CLS_eV2BReaderFieldValidation_Info.FieldName.eV2BReaderFieldConfigId)
        Assert.Equal("eV2BReaderFieldConfigId", CLS_eV2BReaderValueReplaceConfig_Info.FieldName.eV2BReaderFieldConfigId)
    End Sub

    <Fact>
    Public Sub SatelliteSerialKey_NewKeyHasUnsetDatesAndIsInactive()
        ' Date.MinValue stands for a date that has not been set, and a new key is also inactive.
        Dim key As New CLS_SatelliteSerialKeyInfo()
        Assert.Equal(Date.MinValue, key.CreationDate)
        Assert.Equal(Date.MinValue, key.ExpirationDate)
        Assert.False(key.IsActive)
    End Sub

End Class
