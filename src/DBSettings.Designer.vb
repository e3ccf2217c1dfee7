<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DBSettings))
        Me.txtDB = New System.Windows.Forms.TextBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnTest = New System.Windows.Forms.Button
        Me.optServer = New System.Windows.Forms.RadioButton
        Me.optWorkstation = New System.Windows.Forms.RadioButton
        Me.btnTestServer = New System.Windows.Forms.Button
        Me.txtDBServer = New System.Windows.Forms.TextBox
        Dim Label12 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(12, 9)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(141, 13)
        Label12.TabIndex = 292
        Label12.Text = "Local DB Connection String:"
        '
        'txtDB
        '
        Me.txtDB.Location = New System.Drawing.Point(156, 6)
        Me.txtDB.Name = "txtDB"
        Me.txtDB.Size = New System.Drawing.Size(508, 20)
        Me.txtDB.TabIndex = 291
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(673, 161)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(103, 29)
        Me.btnExit.TabIndex = 290
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(561, 161)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(103, 29)
        Me.btnSave.TabIndex = 289
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(673, 6)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(103, 29)
        Me.btnTest.TabIndex = 293
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'optServer
        '
        Me.optServer.AutoSize = True
        Me.optServer.Location = New System.Drawing.Point(15, 62)
        Me.optServer.Name = "optServer"
        Me.optServer.Size = New System.Drawing.Size(86, 17)
        Me.optServer.TabIndex = 294
        Me.optServer.Text = "Server Mode"
        Me.optServer.UseVisualStyleBackColor = True
        '
        'optWorkstation
        '
        Me.optWorkstation.AutoSize = True
        Me.optWorkstation.Checked = True
        Me.optWorkstation.Location = New System.Drawing.Point(119, 62)
        Me.optWorkstation.Name = "optWorkstation"
        Me.optWorkstation.Size = New System.Drawing.Size(112, 17)
        Me.optWorkstation.TabIndex = 295
        Me.optWorkstation.TabStop = True
        Me.optWorkstation.Text = "Workstation Mode"
        Me.optWorkstation.UseVisualStyleBackColor = True
        '
        'btnTestServer
        '
        Me.btnTestServer.Location = New System.Drawing.Point(673, 96)
        Me.btnTestServer.Name = "btnTestServer"
        Me.btnTestServer.Size = New System.Drawing.Size(103, 29)
        Me.btnTestServer.TabIndex = 298
        Me.btnTestServer.Text = "Test"
        Me.btnTestServer.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(12, 99)
        Label6.Name = "Label1"
        Label6.Size = New System.Drawing.Size(146, 13)
        Label6.TabIndex = 297
        Label6.Text = "Server DB Connection String:"
        '
        'txtDBServer
        '
        Me.txtDBServer.Location = New System.Drawing.Point(164, 96)
        Me.txtDBServer.Name = "txtDBServer"
        Me.txtDBServer.Size = New System.Drawing.Size(500, 20)
        Me.txtDBServer.TabIndex = 296
        '
        'DBSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 200)
        Me.Controls.Add(Me.btnTestServer)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.txtDBServer)
        Me.Controls.Add(Me.optWorkstation)
        Me.Controls.Add(Me.optServer)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.txtDB)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DBSettings"
        Me.Text = "DataBase Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDB As System.Windows.Forms.TextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents optServer As System.Windows.Forms.RadioButton
    Friend WithEvents optWorkstation As System.Windows.Forms.RadioButton
    Friend WithEvents btnTestServer As System.Windows.Forms.Button
    Friend WithEvents txtDBServer As System.Windows.Forms.TextBox
End Class
