<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductEntryEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductEntryEdit))
        Me.txtID = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.txtOraclePartNumber = New System.Windows.Forms.TextBox
        Me.txtUPC = New System.Windows.Forms.TextBox
        Me.txtMasterPackQty = New System.Windows.Forms.TextBox
        Me.txtMasterPackTargetWeight = New System.Windows.Forms.TextBox
        Me.txtMasterPackLowTolerance = New System.Windows.Forms.TextBox
        Me.txtMasterPackHighTolerance = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtEnteredBy = New System.Windows.Forms.TextBox
        Me.txtEditedBy = New System.Windows.Forms.TextBox
        Me.btnCopy = New System.Windows.Forms.Button
        Me.txtWeightEach = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(12, 41)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 233
        NameLabel.Text = "Name:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 67)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(73, 13)
        Label1.TabIndex = 241
        Label1.Text = "Oracle Part #:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 93)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(32, 13)
        Label3.TabIndex = 243
        Label3.Text = "UPC:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(356, 41)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(89, 13)
        Label4.TabIndex = 245
        Label4.Text = "Master Pack Qty:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(356, 93)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(141, 13)
        Label6.TabIndex = 249
        Label6.Text = "Master Pack Target Weight:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(356, 119)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(144, 13)
        Label7.TabIndex = 251
        Label7.Text = "Master Pack Low Tolerance:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(356, 145)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(146, 13)
        Label8.TabIndex = 253
        Label8.Text = "Master Pack High Tolerance:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(356, 67)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(72, 13)
        Label5.TabIndex = 267
        Label5.Text = "Weight Each:"
        '
        'txtID
        '
        Me.txtID.Enabled = False
        Me.txtID.Location = New System.Drawing.Point(95, 12)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(89, 20)
        Me.txtID.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 235
        Me.Label2.Text = "ID:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(95, 38)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(247, 20)
        Me.txtName.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(583, 199)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(103, 29)
        Me.btnExit.TabIndex = 13
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(474, 199)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(103, 29)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(256, 199)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(103, 29)
        Me.btnDelete.TabIndex = 10
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(365, 199)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(103, 29)
        Me.btnNew.TabIndex = 11
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'txtOraclePartNumber
        '
        Me.txtOraclePartNumber.Location = New System.Drawing.Point(95, 64)
        Me.txtOraclePartNumber.Name = "txtOraclePartNumber"
        Me.txtOraclePartNumber.Size = New System.Drawing.Size(247, 20)
        Me.txtOraclePartNumber.TabIndex = 2
        '
        'txtUPC
        '
        Me.txtUPC.Location = New System.Drawing.Point(95, 90)
        Me.txtUPC.Name = "txtUPC"
        Me.txtUPC.Size = New System.Drawing.Size(247, 20)
        Me.txtUPC.TabIndex = 3
        '
        'txtMasterPackQty
        '
        Me.txtMasterPackQty.Location = New System.Drawing.Point(508, 38)
        Me.txtMasterPackQty.Name = "txtMasterPackQty"
        Me.txtMasterPackQty.Size = New System.Drawing.Size(138, 20)
        Me.txtMasterPackQty.TabIndex = 4
        '
        'txtMasterPackTargetWeight
        '
        Me.txtMasterPackTargetWeight.Location = New System.Drawing.Point(508, 90)
        Me.txtMasterPackTargetWeight.Name = "txtMasterPackTargetWeight"
        Me.txtMasterPackTargetWeight.Size = New System.Drawing.Size(138, 20)
        Me.txtMasterPackTargetWeight.TabIndex = 6
        '
        'txtMasterPackLowTolerance
        '
        Me.txtMasterPackLowTolerance.Location = New System.Drawing.Point(508, 116)
        Me.txtMasterPackLowTolerance.Name = "txtMasterPackLowTolerance"
        Me.txtMasterPackLowTolerance.Size = New System.Drawing.Size(138, 20)
        Me.txtMasterPackLowTolerance.TabIndex = 7
        '
        'txtMasterPackHighTolerance
        '
        Me.txtMasterPackHighTolerance.Location = New System.Drawing.Point(508, 142)
        Me.txtMasterPackHighTolerance.Name = "txtMasterPackHighTolerance"
        Me.txtMasterPackHighTolerance.Size = New System.Drawing.Size(138, 20)
        Me.txtMasterPackHighTolerance.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 258
        Me.Label10.Text = "Last Edited:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 257
        Me.Label11.Text = "Entered:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEnteredBy
        '
        Me.txtEnteredBy.Enabled = False
        Me.txtEnteredBy.Location = New System.Drawing.Point(95, 142)
        Me.txtEnteredBy.Name = "txtEnteredBy"
        Me.txtEnteredBy.Size = New System.Drawing.Size(247, 20)
        Me.txtEnteredBy.TabIndex = 5
        '
        'txtEditedBy
        '
        Me.txtEditedBy.Enabled = False
        Me.txtEditedBy.Location = New System.Drawing.Point(95, 168)
        Me.txtEditedBy.Name = "txtEditedBy"
        Me.txtEditedBy.Size = New System.Drawing.Size(247, 20)
        Me.txtEditedBy.TabIndex = 10
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(147, 199)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(103, 29)
        Me.btnCopy.TabIndex = 9
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'txtWeightEach
        '
        Me.txtWeightEach.Location = New System.Drawing.Point(508, 64)
        Me.txtWeightEach.Name = "txtWeightEach"
        Me.txtWeightEach.Size = New System.Drawing.Size(138, 20)
        Me.txtWeightEach.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(652, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 268
        Me.Label9.Text = "LBS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(652, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 269
        Me.Label12.Text = "LBS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(652, 119)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 270
        Me.Label13.Text = "LBS"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(652, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 271
        Me.Label14.Text = "LBS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProductEntryEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 236)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.txtWeightEach)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtEnteredBy)
        Me.Controls.Add(Me.txtEditedBy)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.txtMasterPackHighTolerance)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.txtMasterPackLowTolerance)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.txtMasterPackTargetWeight)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.txtMasterPackQty)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.txtUPC)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.txtOraclePartNumber)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.txtName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ProductEntryEdit"
        Me.Text = "Product Entry/Edit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents txtOraclePartNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtUPC As System.Windows.Forms.TextBox
    Friend WithEvents txtMasterPackQty As System.Windows.Forms.TextBox
    Friend WithEvents txtMasterPackTargetWeight As System.Windows.Forms.TextBox
    Friend WithEvents txtMasterPackLowTolerance As System.Windows.Forms.TextBox
    Friend WithEvents txtMasterPackHighTolerance As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEnteredBy As System.Windows.Forms.TextBox
    Friend WithEvents txtEditedBy As System.Windows.Forms.TextBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents txtWeightEach As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
