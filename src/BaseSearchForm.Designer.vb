Partial Class BaseSearchForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents dgdResults As System.Windows.Forms.DataGrid
    Protected WithEvents lblSearchMethod As System.Windows.Forms.Label
    Protected WithEvents cboSearchMethod As System.Windows.Forms.ComboBox
    Protected WithEvents grpSearchCriteria As System.Windows.Forms.GroupBox
    Protected WithEvents lblSearchCriteria As System.Windows.Forms.Label
    Protected WithEvents lblCriteria1 As System.Windows.Forms.Label
    Protected WithEvents lblCriteria2 As System.Windows.Forms.Label
    Protected WithEvents lblCriteria3 As System.Windows.Forms.Label
    Protected WithEvents lblCriteria4 As System.Windows.Forms.Label
    Protected WithEvents lblCriteria5 As System.Windows.Forms.Label
    Protected WithEvents lblCriteria6 As System.Windows.Forms.Label
    Protected WithEvents cboCriteria1 As System.Windows.Forms.ComboBox
    Protected WithEvents cboCriteria2 As System.Windows.Forms.ComboBox
    Protected WithEvents cboCriteria3 As System.Windows.Forms.ComboBox
    Protected WithEvents cboCriteria4 As System.Windows.Forms.ComboBox
    Protected WithEvents cboCriteria5 As System.Windows.Forms.ComboBox
    Protected WithEvents cboCriteria6 As System.Windows.Forms.ComboBox
    Protected WithEvents txtCriteria1 As System.Windows.Forms.TextBox
    Protected WithEvents txtCriteria2 As System.Windows.Forms.TextBox
    Protected WithEvents txtCriteria3 As System.Windows.Forms.TextBox
    Protected WithEvents txtCriteria4 As System.Windows.Forms.TextBox
    Protected WithEvents txtCriteria5 As System.Windows.Forms.TextBox
    Protected WithEvents txtCriteria6 As System.Windows.Forms.TextBox
    Protected WithEvents btnSearch As System.Windows.Forms.Button
    Protected WithEvents btnClear As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblSearchMethod = New System.Windows.Forms.Label
        Me.cboSearchMethod = New System.Windows.Forms.ComboBox
        Me.grpSearchCriteria = New System.Windows.Forms.GroupBox
        Me.txtCriteria6 = New System.Windows.Forms.TextBox
        Me.txtCriteria5 = New System.Windows.Forms.TextBox
        Me.txtCriteria4 = New System.Windows.Forms.TextBox
        Me.txtCriteria3 = New System.Windows.Forms.TextBox
        Me.txtCriteria2 = New System.Windows.Forms.TextBox
        Me.txtCriteria1 = New System.Windows.Forms.TextBox
        Me.cboCriteria6 = New System.Windows.Forms.ComboBox
        Me.cboCriteria5 = New System.Windows.Forms.ComboBox
        Me.cboCriteria4 = New System.Windows.Forms.ComboBox
        Me.cboCriteria3 = New System.Windows.Forms.ComboBox
        Me.cboCriteria2 = New System.Windows.Forms.ComboBox
        Me.cboCriteria1 = New System.Windows.Forms.ComboBox
        Me.lblCriteria6 = New System.Windows.Forms.Label
        Me.lblCriteria5 = New System.Windows.Forms.Label
        Me.lblCriteria4 = New System.Windows.Forms.Label
        Me.lblCriteria3 = New System.Windows.Forms.Label
        Me.lblCriteria2 = New System.Windows.Forms.Label
        Me.lblCriteria1 = New System.Windows.Forms.Label
        Me.lblSearchCriteria = New System.Windows.Forms.Label
        Me.btnSearch = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.dgdResults = New System.Windows.Forms.DataGrid
        Me.grpSearchCriteria.SuspendLayout()
        CType(Me.dgdResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSearchMethod
        '
        Me.lblSearchMethod.Location = New System.Drawing.Point(16, 32)
        Me.lblSearchMethod.Name = "lblSearchMethod"
        Me.lblSearchMethod.Size = New System.Drawing.Size(248, 23)
        Me.lblSearchMethod.TabIndex = 0
        Me.lblSearchMethod.Text = "Please choose what you would like to search for:"
        '
        'cboSearchMethod
        '
        Me.cboSearchMethod.Location = New System.Drawing.Point(280, 32)
        Me.cboSearchMethod.Name = "cboSearchMethod"
        Me.cboSearchMethod.Size = New System.Drawing.Size(121, 21)
        Me.cboSearchMethod.TabIndex = 1
        '
        'grpSearchCriteria
        '
        Me.grpSearchCriteria.Controls.Add(Me.txtCriteria6)
        Me.grpSearchCriteria.Controls.Add(Me.txtCriteria5)
        Me.grpSearchCriteria.Controls.Add(Me.txtCriteria4)
        Me.grpSearchCriteria.Controls.Add(Me.txtCriteria3)
        Me.grpSearchCriteria.Controls.Add(Me.txtCriteria2)
        Me.grpSearchCriteria.Controls.Add(Me.txtCriteria1)
        Me.grpSearchCriteria.Controls.Add(Me.cboCriteria6)
        Me.grpSearchCriteria.Controls.Add(Me.cboCriteria5)
        Me.grpSearchCriteria.Controls.Add(Me.cboCriteria4)
        Me.grpSearchCriteria.Controls.Add(Me.cboCriteria3)
        Me.grpSearchCriteria.Controls.Add(Me.cboCriteria2)
        Me.grpSearchCriteria.Controls.Add(Me.cboCriteria1)
        Me.grpSearchCriteria.Controls.Add(Me.lblCriteria6)
        Me.grpSearchCriteria.Controls.Add(Me.lblCriteria5)
        Me.grpSearchCriteria.Controls.Add(Me.lblCriteria4)
        Me.grpSearchCriteria.Controls.Add(Me.lblCriteria3)
        Me.grpSearchCriteria.Controls.Add(Me.lblCriteria2)
        Me.grpSearchCriteria.Controls.Add(Me.lblCriteria1)
        Me.grpSearchCriteria.Controls.Add(Me.lblSearchCriteria)
        Me.grpSearchCriteria.Location = New System.Drawing.Point(8, 64)
        Me.grpSearchCriteria.Name = "grpSearchCriteria"
        Me.grpSearchCriteria.Size = New System.Drawing.Size(768, 296)
        Me.grpSearchCriteria.TabIndex = 2
        Me.grpSearchCriteria.TabStop = False
        Me.grpSearchCriteria.Text = "GroupBox1"
        '
        'txtCriteria6
        '
        Me.txtCriteria6.Location = New System.Drawing.Point(384, 264)
        Me.txtCriteria6.Name = "txtCriteria6"
        Me.txtCriteria6.Size = New System.Drawing.Size(168, 20)
        Me.txtCriteria6.TabIndex = 18
        Me.txtCriteria6.Text = ""
        '
        'txtCriteria5
        '
        Me.txtCriteria5.Location = New System.Drawing.Point(384, 224)
        Me.txtCriteria5.Name = "txtCriteria5"
        Me.txtCriteria5.Size = New System.Drawing.Size(168, 20)
        Me.txtCriteria5.TabIndex = 15
        Me.txtCriteria5.Text = ""
        '
        'txtCriteria4
        '
        Me.txtCriteria4.Location = New System.Drawing.Point(384, 184)
        Me.txtCriteria4.Name = "txtCriteria4"
        Me.txtCriteria4.Size = New System.Drawing.Size(168, 20)
        Me.txtCriteria4.TabIndex = 12
        Me.txtCriteria4.Text = ""
        '
        'txtCriteria3
        '
        Me.txtCriteria3.Location = New System.Drawing.Point(384, 144)
        Me.txtCriteria3.Name = "txtCriteria3"
        Me.txtCriteria3.Size = New System.Drawing.Size(168, 20)
        Me.txtCriteria3.TabIndex = 9
        Me.txtCriteria3.Text = ""
        '
        'txtCriteria2
        '
        Me.txtCriteria2.Location = New System.Drawing.Point(384, 104)
        Me.txtCriteria2.Name = "txtCriteria2"
        Me.txtCriteria2.Size = New System.Drawing.Size(168, 20)
        Me.txtCriteria2.TabIndex = 6
        Me.txtCriteria2.Text = ""
        '
        'txtCriteria1
        '
        Me.txtCriteria1.Location = New System.Drawing.Point(384, 64)
        Me.txtCriteria1.Name = "txtCriteria1"
        Me.txtCriteria1.Size = New System.Drawing.Size(168, 20)
        Me.txtCriteria1.TabIndex = 3
        Me.txtCriteria1.Text = ""
        '
        'cboCriteria6
        '
        Me.cboCriteria6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriteria6.Location = New System.Drawing.Point(240, 264)
        Me.cboCriteria6.Name = "cboCriteria6"
        Me.cboCriteria6.Size = New System.Drawing.Size(121, 21)
        Me.cboCriteria6.TabIndex = 17
        '
        'cboCriteria5
        '
        Me.cboCriteria5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriteria5.Location = New System.Drawing.Point(240, 224)
        Me.cboCriteria5.Name = "cboCriteria5"
        Me.cboCriteria5.Size = New System.Drawing.Size(121, 21)
        Me.cboCriteria5.TabIndex = 14
        '
        'cboCriteria4
        '
        Me.cboCriteria4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriteria4.Location = New System.Drawing.Point(240, 184)
        Me.cboCriteria4.Name = "cboCriteria4"
        Me.cboCriteria4.Size = New System.Drawing.Size(121, 21)
        Me.cboCriteria4.TabIndex = 11
        '
        'cboCriteria3
        '
        Me.cboCriteria3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriteria3.Location = New System.Drawing.Point(240, 144)
        Me.cboCriteria3.Name = "cboCriteria3"
        Me.cboCriteria3.Size = New System.Drawing.Size(121, 21)
        Me.cboCriteria3.TabIndex = 8
        '
        'cboCriteria2
        '
        Me.cboCriteria2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriteria2.Location = New System.Drawing.Point(240, 104)
        Me.cboCriteria2.Name = "cboCriteria2"
        Me.cboCriteria2.Size = New System.Drawing.Size(121, 21)
        Me.cboCriteria2.TabIndex = 5
        '
        'cboCriteria1
        '
        Me.cboCriteria1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriteria1.Location = New System.Drawing.Point(240, 64)
        Me.cboCriteria1.Name = "cboCriteria1"
        Me.cboCriteria1.Size = New System.Drawing.Size(121, 21)
        Me.cboCriteria1.TabIndex = 2
        '
        'lblCriteria6
        '
        Me.lblCriteria6.Location = New System.Drawing.Point(16, 264)
        Me.lblCriteria6.Name = "lblCriteria6"
        Me.lblCriteria6.Size = New System.Drawing.Size(160, 16)
        Me.lblCriteria6.TabIndex = 16
        '
        'lblCriteria5
        '
        Me.lblCriteria5.Location = New System.Drawing.Point(16, 224)
        Me.lblCriteria5.Name = "lblCriteria5"
        Me.lblCriteria5.Size = New System.Drawing.Size(160, 16)
        Me.lblCriteria5.TabIndex = 13
        '
        'lblCriteria4
        '
        Me.lblCriteria4.Location = New System.Drawing.Point(16, 184)
        Me.lblCriteria4.Name = "lblCriteria4"
        Me.lblCriteria4.Size = New System.Drawing.Size(160, 16)
        Me.lblCriteria4.TabIndex = 10
        '
        'lblCriteria3
        '
        Me.lblCriteria3.Location = New System.Drawing.Point(16, 144)
        Me.lblCriteria3.Name = "lblCriteria3"
        Me.lblCriteria3.Size = New System.Drawing.Size(160, 16)
        Me.lblCriteria3.TabIndex = 7
        '
        'lblCriteria2
        '
        Me.lblCriteria2.Location = New System.Drawing.Point(16, 104)
        Me.lblCriteria2.Name = "lblCriteria2"
        Me.lblCriteria2.Size = New System.Drawing.Size(160, 16)
        Me.lblCriteria2.TabIndex = 4
        '
        'lblCriteria1
        '
        Me.lblCriteria1.Location = New System.Drawing.Point(16, 64)
        Me.lblCriteria1.Name = "lblCriteria1"
        Me.lblCriteria1.Size = New System.Drawing.Size(160, 16)
        Me.lblCriteria1.TabIndex = 1
        '
        'lblSearchCriteria
        '
        Me.lblSearchCriteria.Location = New System.Drawing.Point(16, 24)
        Me.lblSearchCriteria.Name = "lblSearchCriteria"
        Me.lblSearchCriteria.Size = New System.Drawing.Size(253, 23)
        Me.lblSearchCriteria.TabIndex = 0
        Me.lblSearchCriteria.Text = "Please specify one or more search criteria"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(288, 368)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Search"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(392, 368)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear"
        '
        'dgdResults
        '
        Me.dgdResults.DataMember = ""
        Me.dgdResults.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgdResults.Location = New System.Drawing.Point(8, 400)
        Me.dgdResults.Name = "dgdResults"
        Me.dgdResults.Size = New System.Drawing.Size(704, 144)
        Me.dgdResults.TabIndex = 5
        '
        'BaseSearchForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 557)
        Me.Controls.Add(Me.dgdResults)
        Me.Controls.Add(Me.grpSearchCriteria)
        Me.Controls.Add(Me.cboSearchMethod)
        Me.Controls.Add(Me.lblSearchMethod)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSearch)
        Me.Name = "BaseSearchForm"
        Me.Text = "Product / Supplier Search Utility"
        Me.grpSearchCriteria.ResumeLayout(False)
        CType(Me.dgdResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
