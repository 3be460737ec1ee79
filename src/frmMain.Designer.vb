<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblShelter = New System.Windows.Forms.Label()
        Me.lblClothing = New System.Windows.Forms.Label()
        Me.lblFood = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblTotalFunds = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFunctions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFunctionsPlanning = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFunctionsTransactions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFunctionsResetAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(234, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caveman Cash Flow"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(36, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(76, 85)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Categories"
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblShelter)
        Me.GroupBox2.Controls.Add(Me.lblClothing)
        Me.GroupBox2.Controls.Add(Me.lblFood)
        Me.GroupBox2.Location = New System.Drawing.Point(118, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(94, 85)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Amounts"
        '
        'lblShelter
        '
        Me.lblShelter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShelter.Location = New System.Drawing.Point(8, 61)
        Me.lblShelter.Name = "lblShelter"
        Me.lblShelter.Size = New System.Drawing.Size(80, 15)
        Me.lblShelter.TabIndex = 1
        '
        'lblClothing
        '
        Me.lblClothing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClothing.Location = New System.Drawing.Point(7, 38)
        Me.lblClothing.Name = "lblClothing"
        Me.lblClothing.Size = New System.Drawing.Size(80, 15)
        Me.lblClothing.TabIndex = 1
        '
        'lblFood
        '
        Me.lblFood.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFood.Location = New System.Drawing.Point(7, 15)
        Me.lblFood.Name = "lblFood"
        Me.lblFood.Size = New System.Drawing.Size(80, 15)
        Me.lblFood.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(45, 186)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Total Funds"
        '
        'lblTotalFunds
        '
        Me.lblTotalFunds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalFunds.Location = New System.Drawing.Point(114, 186)
        Me.lblTotalFunds.Name = "lblTotalFunds"
        Me.lblTotalFunds.Size = New System.Drawing.Size(90, 15)
        Me.lblTotalFunds.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFunctions, Me.mnuExit})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(249, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFunctions
        '
        Me.mnuFunctions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFunctionsPlanning, Me.mnuFunctionsTransactions, Me.mnuFunctionsResetAll})
        Me.mnuFunctions.Name = "mnuFunctions"
        Me.mnuFunctions.Size = New System.Drawing.Size(71, 20)
        Me.mnuFunctions.Text = "&Functions"
        '
        'mnuFunctionsPlanning
        '
        Me.mnuFunctionsPlanning.Name = "mnuFunctionsPlanning"
        Me.mnuFunctionsPlanning.Size = New System.Drawing.Size(180, 22)
        Me.mnuFunctionsPlanning.Text = "&Planning"
        '
        'mnuFunctionsTransactions
        '
        Me.mnuFunctionsTransactions.Name = "mnuFunctionsTransactions"
        Me.mnuFunctionsTransactions.Size = New System.Drawing.Size(180, 22)
        Me.mnuFunctionsTransactions.Text = "&Transactions"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(38, 20)
        Me.mnuExit.Text = "E&xit"
        '
        'mnuFunctionsResetAll
        '
        Me.mnuFunctionsResetAll.Name = "mnuFunctionsResetAll"
        Me.mnuFunctionsResetAll.Size = New System.Drawing.Size(180, 22)
        Me.mnuFunctionsResetAll.Text = "&Reset All"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(249, 229)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblTotalFunds)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "Carter - Test 3"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblShelter As Label
    Friend WithEvents lblClothing As Label
    Friend WithEvents lblFood As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents lblTotalFunds As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnuFunctions As ToolStripMenuItem
    Friend WithEvents mnuFunctionsPlanning As ToolStripMenuItem
    Friend WithEvents mnuFunctionsTransactions As ToolStripMenuItem
    Friend WithEvents mnuExit As ToolStripMenuItem
    Friend WithEvents mnuFunctionsResetAll As ToolStripMenuItem
End Class
