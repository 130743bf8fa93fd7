''' <summary>
''' Example caller: a search form that inherits BaseSearchForm. It opens no connection and shows
''' the SELECT statement that it would run.
''' </summary>
Public Class ProductSearchForm
    Inherits BaseForms.BaseSearchForm

    Public Shared Sub Main()
        Application.Run(New ProductSearchForm())
    End Sub

    'fill the lists and name the two criteria rows
    Private Sub ProductSearchForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            AddSearchMethod()
            lblCriteria1.Text = "Name"
            AddCharDropDownCriteria(cboCriteria1)
            lblCriteria2.Text = "Supplier ID"
            AddNumericDropDownCriteria(cboCriteria2)

        Catch
            Call UnhandledExceptionHandler()
        End Try
    End Sub

    'build the statement from both rows and show it
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Try
            Dim strTable As String = cboSearchMethod.Text
            Dim strNameField As String = IIf(strTable = SUPP, "CompanyName", "ProductName")
            Dim strWhereCriteria As String = ""
            Dim blnPriorWhere As Boolean = False

            'a new command each search, so no old parameters stay
            adapterResults.SelectCommand = New SqlCommand()
            CheckSearchCriteria(cboCriteria1.Text, txtCriteria1.Text, strNameField, strWhereCriteria, blnPriorWhere, False, AddressOf BuildWhereClause)
            CheckSearchCriteria(cboCriteria2.Text, txtCriteria2.Text, "SupplierID", strWhereCriteria, blnPriorWhere, True, AddressOf BuildWhereClause)
            adapterResults.SelectCommand.CommandText = "SELECT * FROM " & strTable & strWhereCriteria

            Dim strMessage As String = adapterResults.SelectCommand.CommandText
            For Each prmValue As SqlParameter In adapterResults.SelectCommand.Parameters
                strMessage &= vbCrLf & prmValue.ParameterName & " = " & prmValue.Value
            Next
            MsgBox(strMessage)

        Catch
            Call UnhandledExceptionHandler()
        End Try
    End Sub

    'turn one row into a condition whose value is a parameter
    Private Function BuildWhereClause(ByVal strFieldName As String, ByVal strMatchCriteria As String, ByVal strFilterCriteria As String, _
                                      ByVal blnPriorWhere As Boolean, ByVal strWhereCriteria As String, ByVal blnNumberField As Boolean) As String

        Dim strParameter As String = "@" & strFieldName
        Dim objValue As Object = strFilterCriteria
        Dim strOperator As String = " LIKE "

        'numbers are converted here, so letters raise an error
        If blnNumberField Then objValue = CInt(strFilterCriteria)

        Select Case strMatchCriteria
            Case "Equals"
                strOperator = " = "
            Case "Greather then"
                strOperator = " > "
            Case "Less then"
                strOperator = " < "
            Case "Starts With"
                objValue = strFilterCriteria & "%"
            Case "Ends With"
                objValue = "%" & strFilterCriteria
            Case "Contains"
                objValue = "%" & strFilterCriteria & "%"
        End Select
        adapterResults.SelectCommand.Parameters.AddWithValue(strParameter, objValue)

        Return strWhereCriteria & IIf(blnPriorWhere, " AND ", " WHERE ") & strFieldName & strOperator & strParameter

    End Function

End Class
