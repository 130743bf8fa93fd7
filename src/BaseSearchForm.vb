Imports System.Data.SqlClient
''' <summary>
''' Base search form: it holds the shared lists, the clear button and the error message, and callers
''' pass in the delegate that builds the where clause.
''' </summary>
Public Class BaseSearchForm

    'shareable constants
    Protected Const PROD As String = "Products"
    Protected Const SUPP As String = "Suppliers"
    Protected Const CONN As String = "integrated security=SSPI; initial catalog=NorthwindSQL; server=dbserver.example"

    'delegate which defines how the where clause will be built
    Public Delegate Function WhereClauseDelegate(ByVal strFieldName As String, ByVal strMatchCriteria As String, ByVal strFilterCriteria As String, _
                                                    ByVal blnPriorWhere As Boolean, ByVal strWhereCriteria As String, ByVal blnNumberField As Boolean) As String

    'central UnhandledExceptionHandler for base class
    Public Sub UnhandledExceptionHandler()

        ' Reads the VB Err object, so the message is only filled in when this is called from a
        ' Catch block.
        MsgBox("Dogodila se greska. Broj greske: " & Err.Number() & _
        " opis greske: " & Err.Description() & " Source: " & Err.Source)

    End Sub

    'subroutine to populate the search method combo
    Public Sub AddSearchMethod()

        Try

            'check to see if there are already items in the list
            If cboSearchMethod.Items.Count = 0 Then
                cboSearchMethod.Items.Add(PROD)
                cboSearchMethod.Items.Add(SUPP)
            End If

        Catch
            Call UnhandledExceptionHandler()
        End Try
    End Sub

    'subroutine to populate criteria for numeric values in the database
    Public Sub AddNumericDropDownCriteria(ByVal cboIn As ComboBox)

        ' Unlike AddSearchMethod, this does not check for existing items, so each call appends the
        ' options again.
        Try
            'add appropriate options for numeric values
            cboIn.Items.Add("Equals")
            cboIn.Items.Add("Greather then")
            cboIn.Items.Add("Less then")

        Catch
            Call UnhandledExceptionHandler()
        End Try

    End Sub

    'subroutine to populate criteria for non-numeric values in the database
    Public Sub AddCharDropDownCriteria(ByVal cboIn As ComboBox)

        Try
            'add appropriate options for non-numeric values
            cboIn.Items.Add("Equals")
            cboIn.Items.Add("Starts With")
            cboIn.Items.Add("Ends With")
            cboIn.Items.Add("Contains")

        Catch
            Call UnhandledExceptionHandler()
        End Try

    End Sub

    Protected dsData As DataSet
    Protected dsResults As DataSet
    Protected adapterResults As SqlDataAdapter = New SqlDataAdapter()

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'clear out the form
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        Try
            'clear the search boxes
            txtCriteria1.Text = ""
            txtCriteria2.Text = ""
            txtCriteria3.Text = ""
            txtCriteria4.Text = ""
            txtCriteria5.Text = ""
            txtCriteria6.Text = ""

            'clear the grid
            dgdResults.DataSource = Nothing
            dsResults = Nothing

        Catch
            Call UnhandledExceptionHandler()
        End Try
    End Sub

    'check and build appropriate where clause
    Public Sub CheckSearchCriteria(ByVal strMatchCriteria As String, ByVal strFilterCriteria As String, ByVal strFieldName As String, _
                                    ByRef strWhereCriteria As String, ByRef blnPriorWhere As Boolean, ByVal blnNumberField As Boolean, _
                                    ByVal BuildWhere As WhereClauseDelegate)


        ' A row counts only when both a match option and filter text are set. Otherwise the clause
        ' and flag stay unchanged.
        If strMatchCriteria <> "" And strFilterCriteria <> "" Then
            ' The delegate gets the clause so far and returns the whole clause, which replaces the
            ' old one.
            strWhereCriteria = BuildWhere(strFieldName, strMatchCriteria, strFilterCriteria, blnPriorWhere, strWhereCriteria, blnNumberField)
            ' Later calls then tell the delegate that a condition already exists.
            blnPriorWhere = True
        End If

    End Sub

End Class
