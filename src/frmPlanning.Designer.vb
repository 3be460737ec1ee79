<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanning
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtIncome = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblUnplannedFundsOutput = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtClothing = New System.Windows.Forms.TextBox()
        Me.txtFood = New System.Windows.Forms.TextBox()
        Me.txtShelter = New System.Windows.Forms.TextBox()
        Me.btnUpdateAmounts = New System.Windows.Forms.Button()
        Me.btnSaveAndExit = New System.Windows.Forms.Button()
        Me.btnExitNoSave = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(33, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Income Planning"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(22, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Income for this period"
        '
        'txtIncome
        '
        Me.txtIncome.Location = New System.Drawing.Point(136, 63)
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.Size = New System.Drawing.Size(100, 20)
        Me.txtIncome.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(36, 199)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Unplanned Funds"
        '
        'lblUnplannedFundsOutput
        '
        Me.lblUnplannedFundsOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnplannedFundsOutput.Location = New System.Drawing.Point(133, 199)
        Me.lblUnplannedFundsOutput.Name = "lblUnplannedFundsOutput"
        Me.lblUnplannedFundsOutput.Size = New System.Drawing.Size(90, 15)
        Me.lblUnplannedFundsOutput.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtClothing)
        Me.GroupBox2.Controls.Add(Me.txtFood)
        Me.GroupBox2.Controls.Add(Me.txtShelter)
        Me.GroupBox2.Location = New System.Drawing.Point(112, 99)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(116, 85)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Planned Amount"
        '
        'txtClothing
        '
        Me.txtClothing.Location = New System.Drawing.Point(6, 36)
        Me.txtClothing.Name = "txtClothing"
        Me.txtClothing.Size = New System.Drawing.Size(100, 20)
        Me.txtClothing.TabIndex = 1
        '
        'txtFood
        '
        Me.txtFood.Location = New System.Drawing.Point(6, 13)
        Me.txtFood.Name = "txtFood"
        Me.txtFood.Size = New System.Drawing.Size(100, 20)
        Me.txtFood.TabIndex = 0
        '
        'txtShelter
        '
        Me.txtShelter.Location = New System.Drawing.Point(6, 59)
        Me.txtShelter.Name = "txtShelter"
        Me.txtShelter.Size = New System.Drawing.Size(100, 20)
        Me.txtShelter.TabIndex = 2
        '
        'btnUpdateAmounts
        '
        Me.btnUpdateAmounts.Location = New System.Drawing.Point(11, 235)
        Me.btnUpdateAmounts.Name = "btnUpdateAmounts"
        Me.btnUpdateAmounts.Size = New System.Drawing.Size(75, 36)
        Me.btnUpdateAmounts.TabIndex = 2
        Me.btnUpdateAmounts.Text = "&Update Amounts"
        Me.btnUpdateAmounts.UseVisualStyleBackColor = True
        '
        'btnSaveAndExit
        '
        Me.btnSaveAndExit.Location = New System.Drawing.Point(92, 235)
        Me.btnSaveAndExit.Name = "btnSaveAndExit"
        Me.btnSaveAndExit.Size = New System.Drawing.Size(75, 36)
        Me.btnSaveAndExit.TabIndex = 3
        Me.btnSaveAndExit.Text = "&Save and Exit"
        Me.btnSaveAndExit.UseVisualStyleBackColor = True
        '
        'btnExitNoSave
        '
        Me.btnExitNoSave.Location = New System.Drawing.Point(173, 235)
        Me.btnExitNoSave.Name = "btnExitNoSave"
        Me.btnExitNoSave.Size = New System.Drawing.Size(75, 36)
        Me.btnExitNoSave.TabIndex = 4
        Me.btnExitNoSave.Text = "E&xit without Saving"
        Me.btnExitNoSave.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 99)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(76, 85)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Categories"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Shelter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Clothing"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(43, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Food"
        '
        'frmPlanning
        '
        Me.AcceptButton = Me.btnUpdateAmounts
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnExitNoSave
        Me.ClientSize = New System.Drawing.Size(258, 293)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExitNoSave)
        Me.Controls.Add(Me.btnSaveAndExit)
        Me.Controls.Add(Me.btnUpdateAmounts)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblUnplannedFundsOutput)
        Me.Controls.Add(Me.txtIncome)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmPlanning"
        Me.Text = "Carver, Planning"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtIncome As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents lblUnplannedFundsOutput As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txtClothing As TextBox
    Friend WithEvents txtFood As TextBox
    Friend WithEvents txtShelter As TextBox
    Friend WithEvents btnUpdateAmounts As Button
    Friend WithEvents btnSaveAndExit As Button
    Friend WithEvents btnExitNoSave As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label6 As Label
End Class
