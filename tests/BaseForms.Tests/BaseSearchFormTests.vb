'test form: inherits BaseSearchForm as every caller does, to reach its Protected members
Public Class TestSearchForm
    Inherits BaseForms.BaseSearchForm

    ''' <summary>
    ''' Exposes the base form's dsResults so the clear test can set a DataSet and then check that
    ''' the button set it back to Nothing.
    ''' </summary>
    Public Property Results As DataSet
        Get
            Return dsResults
        End Get
        Set(ByVal dsIn As DataSet)
            dsResults = dsIn
        End Set
    End Property

    ''' <summary>
    ''' Republishes the base CONN value as a Shared property, so BaseSearchFormTests, which does not
    ''' inherit the form, can parse it.
    ''' </summary>
    Public Shared ReadOnly Property Connection As String = CONN

    'find a control by name, inside the group box too
    Public Function FindControl(ByVal strName As String) As Control
        ' Passing True makes Find search nested containers too. An unknown name returns an empty
        ' array, so indexing with (0) throws.
        Return Controls.Find(strName, True)(0)
    End Function
End Class

Public Class BaseSearchFormTests

    Private Shared Function ItemsOf(ByVal cboIn As ComboBox) As String()
        ' Cast keeps the list order, so the tests compare items in sequence. Any item that is not
        ' a String throws InvalidCastException.
        Return cboIn.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub AddSearchMethodTwiceListsProductsAndSuppliersOnce()
        Using frmSearch As New TestSearchForm()
            frmSearch.AddSearchMethod()
            ' A second call must not append duplicates. The list must still hold exactly two
            ' entries in this order.
            frmSearch.AddSearchMethod()
            Assert.Equal(New String() {"Products", "Suppliers"}, ItemsOf(frmSearch.FindControl("cboSearchMethod")))
        End Using
    End Sub

    <Fact>
    Public Sub CriteriaListsHoldTheNumericAndCharOptions()
        Using frmSearch As New TestSearchForm()
            Dim cboNumber As ComboBox = frmSearch.FindControl("cboCriteria1")
            Dim cboText As ComboBox = frmSearch.FindControl("cboCriteria2")
            frmSearch.AddNumericDropDownCriteria(cboNumber)
            frmSearch.AddCharDropDownCriteria(cboText)
            ' The misspelled "Greather then" and "Less then" must match the Select Case strings in
            ' the example form exactly, or no operator is chosen.
            Assert.Equal(New String() {"Equals", "Greather then", "Less then"}, ItemsOf(cboNumber))
            Assert.Equal(New String() {"Equals", "Starts With", "Ends With", "Contains"}, ItemsOf(cboText))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheCriteriaAndTheResults()
        Using frmSearch As New TestSearchForm()
            ' PerformClick raises Click only when the button can be selected, which needs the form
            ' to be visible.
            frmSearch.Show()
            For intRow As Integer = 1 To 6
                frmSearch.FindControl("txtCriteria" & intRow).Text = "value" & intRow
            Next
            Dim dgdResults As DataGrid = frmSearch.FindControl("dgdResults")
            frmSearch.Results = New DataSet()
            dgdResults.DataSource = frmSearch.Results

            CType(frmSearch.FindControl("btnClear"), Button).PerformClick()

            For intRow As Integer = 1 To 6
                Assert.Equal("", frmSearch.FindControl("txtCriteria" & intRow).Text)
            Next
            Assert.Null(dgdResults.DataSource)
            Assert.Null(frmSearch.Results)
        End Using
    End Sub

    <Fact>
    Public Sub CheckSearchCriteriaHandsOnlyFilledRowsToTheDelegate()
        Dim lstCalls As New List(Of String)
        ' The fake builder records each call's arguments joined by "|". It returns the incoming
        ' clause plus "+field", so the final string shows which rows reached it.
        Dim dlgBuild As BaseForms.BaseSearchForm.WhereClauseDelegate =
            Function(strField, strMatch, strFilter, blnPrior, strWhere, blnNumber)
                lstCalls.Add(String.Join("|", strField, strMatch, strFilter, blnPrior, strWhere, blnNumber))
                Return strWhere & "+" & strField
            End Function
        Dim strWhereCriteria As String = ""
        Dim blnPriorWhere As Boolean = False

        Using frmSearch As New TestSearchForm()
            'no match option: skipped
            frmSearch.CheckSearchCriteria("", "Ch", "ProductName", strWhereCriteria, blnPriorWhere, False, dlgBuild)
            Assert.Equal("", strWhereCriteria)
            Assert.False(blnPriorWhere)

            ' A filled row calls the delegate with blnPriorWhere False and an empty clause, then
            ' sets blnPriorWhere True through ByRef.
            frmSearch.CheckSearchCriteria("Starts With", "Ch", "ProductName", strWhereCriteria, blnPriorWhere, False, dlgBuild)
            Assert.Equal("+ProductName", strWhereCriteria)
            Assert.True(blnPriorWhere)

            'no filter text: skipped
            frmSearch.CheckSearchCriteria("Equals", "", "UnitPrice", strWhereCriteria, blnPriorWhere, True, dlgBuild)
            frmSearch.CheckSearchCriteria("Greather then", "5", "SupplierID", strWhereCriteria, blnPriorWhere, True, dlgBuild)
        End Using

        ' Only two of the four rows are recorded. The second gets prior True and the clause
        ' "+ProductName" left by the first, and String.Join writes the Booleans as "True" and
        ' "False".
        Assert.Equal(New String() {"ProductName|Starts With|Ch|False||False",
                                   "SupplierID|Greather then|5|True|+ProductName|True"}, lstCalls)
        Assert.Equal("+ProductName+SupplierID", strWhereCriteria)
        Assert.True(blnPriorWhere)
    End Sub

    <Fact>
    Public Sub ConnParsesAndCarriesNoAccountOrPassword()
        ' The builder throws on a malformed string. Absent keys leave UserID and Password as empty
        ' strings.
        Dim bldConn As New SqlConnectionStringBuilder(TestSearchForm.Connection)
        Assert.True(bldConn.IntegratedSecurity)
        Assert.Equal("", bldConn.UserID)
        Assert.Equal("", bldConn.Password)
    End Sub

End Class
