<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmonth
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
    Friend WithEvents tabmain As System.Windows.Forms.TabControl
    Friend WithEvents lblmain As System.Windows.Forms.Label
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents tabmonth As System.Windows.Forms.TabPage
    Friend WithEvents tabwelcome As System.Windows.Forms.TabPage
    Friend WithEvents lblwelcome As System.Windows.Forms.Label
    Friend WithEvents cmdwelcomeexit As System.Windows.Forms.Button
    Friend WithEvents lblcopyright As System.Windows.Forms.Label
    Friend WithEvents lblnet As System.Windows.Forms.Label
    Friend WithEvents txtnet As System.Windows.Forms.TextBox
    Friend WithEvents lblClothes As System.Windows.Forms.Label
    Friend WithEvents lblcar As System.Windows.Forms.Label
    Friend WithEvents lblGroc As System.Windows.Forms.Label
    Friend WithEvents lblcost As System.Windows.Forms.Label
    Friend WithEvents txtfood As System.Windows.Forms.TextBox
    Friend WithEvents txtcar As System.Windows.Forms.TextBox
    Friend WithEvents txtclothes As System.Windows.Forms.TextBox
    Friend WithEvents lblmort As System.Windows.Forms.Label
    Friend WithEvents lblTaxes As System.Windows.Forms.Label
    Friend WithEvents lblut As System.Windows.Forms.Label
    Friend WithEvents txtmort As System.Windows.Forms.TextBox
    Friend WithEvents txttaxes As System.Windows.Forms.TextBox
    Friend WithEvents txtut As System.Windows.Forms.TextBox
    Friend WithEvents lblplmin As System.Windows.Forms.Label
    Friend WithEvents txtplmin As System.Windows.Forms.TextBox
    Friend WithEvents cmdex As System.Windows.Forms.Button
    Friend WithEvents cmdclear As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.tabmain = New System.Windows.Forms.TabControl
        Me.tabwelcome = New System.Windows.Forms.TabPage
        Me.lblwelcome = New System.Windows.Forms.Label
        Me.cmdwelcomeexit = New System.Windows.Forms.Button
        Me.tabmonth = New System.Windows.Forms.TabPage
        Me.cmdex = New System.Windows.Forms.Button
        Me.txtplmin = New System.Windows.Forms.TextBox
        Me.lblplmin = New System.Windows.Forms.Label
        Me.txtut = New System.Windows.Forms.TextBox
        Me.txttaxes = New System.Windows.Forms.TextBox
        Me.txtmort = New System.Windows.Forms.TextBox
        Me.lblut = New System.Windows.Forms.Label
        Me.lblTaxes = New System.Windows.Forms.Label
        Me.lblmort = New System.Windows.Forms.Label
        Me.txtclothes = New System.Windows.Forms.TextBox
        Me.txtcar = New System.Windows.Forms.TextBox
        Me.txtfood = New System.Windows.Forms.TextBox
        Me.lblcost = New System.Windows.Forms.Label
        Me.lblGroc = New System.Windows.Forms.Label
        Me.lblcar = New System.Windows.Forms.Label
        Me.lblClothes = New System.Windows.Forms.Label
        Me.txtnet = New System.Windows.Forms.TextBox
        Me.lblnet = New System.Windows.Forms.Label
        Me.lblmain = New System.Windows.Forms.Label
        Me.cmdexit = New System.Windows.Forms.Button
        Me.lblcopyright = New System.Windows.Forms.Label
        Me.cmdclear = New System.Windows.Forms.Button
        Me.tabmain.SuspendLayout()
        Me.tabwelcome.SuspendLayout()
        Me.tabmonth.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabmain
        '
        Me.tabmain.Controls.Add(Me.tabwelcome)
        Me.tabmain.Controls.Add(Me.tabmonth)
        Me.tabmain.Location = New System.Drawing.Point(8, 48)
        Me.tabmain.Name = "tabmain"
        Me.tabmain.SelectedIndex = 0
        Me.tabmain.Size = New System.Drawing.Size(624, 264)
        Me.tabmain.TabIndex = 0
        '
        'tabwelcome
        '
        Me.tabwelcome.Controls.Add(Me.lblwelcome)
        Me.tabwelcome.Controls.Add(Me.cmdwelcomeexit)
        Me.tabwelcome.Location = New System.Drawing.Point(4, 22)
        Me.tabwelcome.Name = "tabwelcome"
        Me.tabwelcome.Size = New System.Drawing.Size(616, 238)
        Me.tabwelcome.TabIndex = 4
        Me.tabwelcome.Text = "Welcome"
        '
        'lblwelcome
        '
        Me.lblwelcome.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwelcome.Location = New System.Drawing.Point(0, 0)
        Me.lblwelcome.Name = "lblwelcome"
        Me.lblwelcome.Size = New System.Drawing.Size(616, 256)
        Me.lblwelcome.TabIndex = 0
        Me.lblwelcome.Text = "Welcome to the Monthly Expense Program. "
        Me.lblwelcome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdwelcomeexit
        '
        Me.cmdwelcomeexit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdwelcomeexit.Location = New System.Drawing.Point(280, 224)
        Me.cmdwelcomeexit.Name = "cmdwelcomeexit"
        Me.cmdwelcomeexit.Size = New System.Drawing.Size(200, 24)
        Me.cmdwelcomeexit.TabIndex = 3
        Me.cmdwelcomeexit.Text = "End Program"
        '
        'tabmonth
        '
        Me.tabmonth.Controls.Add(Me.cmdex)
        Me.tabmonth.Controls.Add(Me.txtplmin)
        Me.tabmonth.Controls.Add(Me.lblplmin)
        Me.tabmonth.Controls.Add(Me.txtut)
        Me.tabmonth.Controls.Add(Me.txttaxes)
        Me.tabmonth.Controls.Add(Me.txtmort)
        Me.tabmonth.Controls.Add(Me.lblut)
        Me.tabmonth.Controls.Add(Me.lblTaxes)
        Me.tabmonth.Controls.Add(Me.lblmort)
        Me.tabmonth.Controls.Add(Me.txtclothes)
        Me.tabmonth.Controls.Add(Me.txtcar)
        Me.tabmonth.Controls.Add(Me.txtfood)
        Me.tabmonth.Controls.Add(Me.lblcost)
        Me.tabmonth.Controls.Add(Me.lblGroc)
        Me.tabmonth.Controls.Add(Me.lblcar)
        Me.tabmonth.Controls.Add(Me.lblClothes)
        Me.tabmonth.Controls.Add(Me.txtnet)
        Me.tabmonth.Controls.Add(Me.lblnet)
        Me.tabmonth.Controls.Add(Me.cmdclear)
        Me.tabmonth.Location = New System.Drawing.Point(4, 22)
        Me.tabmonth.Name = "tabmonth"
        Me.tabmonth.Size = New System.Drawing.Size(616, 238)
        Me.tabmonth.TabIndex = 0
        Me.tabmonth.Text = "Month"
        '
        'cmdex
        '
        Me.cmdex.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdex.Location = New System.Drawing.Point(456, 184)
        Me.cmdex.Name = "cmdex"
        Me.cmdex.Size = New System.Drawing.Size(144, 48)
        Me.cmdex.TabIndex = 17
        Me.cmdex.Text = "Figure out Monthly Budget"
        '
        'txtplmin
        '
        Me.txtplmin.Location = New System.Drawing.Point(304, 184)
        Me.txtplmin.Name = "txtplmin"
        Me.txtplmin.Size = New System.Drawing.Size(112, 20)
        Me.txtplmin.TabIndex = 16
        Me.txtplmin.Text = ""
        '
        'lblplmin
        '
        Me.lblplmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblplmin.Location = New System.Drawing.Point(136, 184)
        Me.lblplmin.Name = "lblplmin"
        Me.lblplmin.Size = New System.Drawing.Size(120, 24)
        Me.lblplmin.TabIndex = 15
        Me.lblplmin.Text = "Plus or Minus"
        Me.lblplmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtut
        '
        Me.txtut.Location = New System.Drawing.Point(424, 136)
        Me.txtut.Name = "txtut"
        Me.txtut.Size = New System.Drawing.Size(112, 20)
        Me.txtut.TabIndex = 14
        Me.txtut.Text = "0.00"
        '
        'txttaxes
        '
        Me.txttaxes.Location = New System.Drawing.Point(424, 104)
        Me.txttaxes.Name = "txttaxes"
        Me.txttaxes.Size = New System.Drawing.Size(112, 20)
        Me.txttaxes.TabIndex = 13
        Me.txttaxes.Text = "0.00"
        '
        'txtmort
        '
        Me.txtmort.Location = New System.Drawing.Point(424, 72)
        Me.txtmort.Name = "txtmort"
        Me.txtmort.Size = New System.Drawing.Size(112, 20)
        Me.txtmort.TabIndex = 12
        Me.txtmort.Text = "0.00"
        '
        'lblut
        '
        Me.lblut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblut.Location = New System.Drawing.Point(296, 136)
        Me.lblut.Name = "lblut"
        Me.lblut.Size = New System.Drawing.Size(120, 24)
        Me.lblut.TabIndex = 11
        Me.lblut.Text = "Utilities"
        Me.lblut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTaxes
        '
        Me.lblTaxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxes.Location = New System.Drawing.Point(296, 104)
        Me.lblTaxes.Name = "lblTaxes"
        Me.lblTaxes.Size = New System.Drawing.Size(120, 24)
        Me.lblTaxes.TabIndex = 10
        Me.lblTaxes.Text = "Taxes"
        Me.lblTaxes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmort
        '
        Me.lblmort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmort.Location = New System.Drawing.Point(296, 72)
        Me.lblmort.Name = "lblmort"
        Me.lblmort.Size = New System.Drawing.Size(120, 24)
        Me.lblmort.TabIndex = 9
        Me.lblmort.Text = "Mortage"
        Me.lblmort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtclothes
        '
        Me.txtclothes.Location = New System.Drawing.Point(144, 136)
        Me.txtclothes.Name = "txtclothes"
        Me.txtclothes.Size = New System.Drawing.Size(112, 20)
        Me.txtclothes.TabIndex = 8
        Me.txtclothes.Text = "0.00"
        '
        'txtcar
        '
        Me.txtcar.Location = New System.Drawing.Point(144, 104)
        Me.txtcar.Name = "txtcar"
        Me.txtcar.Size = New System.Drawing.Size(112, 20)
        Me.txtcar.TabIndex = 7
        Me.txtcar.Text = "0.00"
        '
        'txtfood
        '
        Me.txtfood.Location = New System.Drawing.Point(144, 72)
        Me.txtfood.Name = "txtfood"
        Me.txtfood.Size = New System.Drawing.Size(112, 20)
        Me.txtfood.TabIndex = 6
        Me.txtfood.Text = "0.00"
        '
        'lblcost
        '
        Me.lblcost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcost.Location = New System.Drawing.Point(16, 40)
        Me.lblcost.Name = "lblcost"
        Me.lblcost.Size = New System.Drawing.Size(584, 24)
        Me.lblcost.TabIndex = 5
        Me.lblcost.Text = "Cost For Month"
        Me.lblcost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGroc
        '
        Me.lblGroc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGroc.Location = New System.Drawing.Point(16, 72)
        Me.lblGroc.Name = "lblGroc"
        Me.lblGroc.Size = New System.Drawing.Size(120, 24)
        Me.lblGroc.TabIndex = 4
        Me.lblGroc.Text = "Food Items"
        Me.lblGroc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcar
        '
        Me.lblcar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcar.Location = New System.Drawing.Point(16, 104)
        Me.lblcar.Name = "lblcar"
        Me.lblcar.Size = New System.Drawing.Size(120, 24)
        Me.lblcar.TabIndex = 3
        Me.lblcar.Text = "Car Payment"
        Me.lblcar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClothes
        '
        Me.lblClothes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClothes.Location = New System.Drawing.Point(16, 136)
        Me.lblClothes.Name = "lblClothes"
        Me.lblClothes.Size = New System.Drawing.Size(120, 24)
        Me.lblClothes.TabIndex = 2
        Me.lblClothes.Text = "Clothes "
        Me.lblClothes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtnet
        '
        Me.txtnet.Location = New System.Drawing.Point(304, 8)
        Me.txtnet.Name = "txtnet"
        Me.txtnet.Size = New System.Drawing.Size(112, 20)
        Me.txtnet.TabIndex = 1
        Me.txtnet.Text = "0.00"
        '
        'lblnet
        '
        Me.lblnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnet.Location = New System.Drawing.Point(136, 8)
        Me.lblnet.Name = "lblnet"
        Me.lblnet.Size = New System.Drawing.Size(120, 24)
        Me.lblnet.TabIndex = 0
        Me.lblnet.Text = "Total Net Pay"
        '
        'lblmain
        '
        Me.lblmain.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmain.Location = New System.Drawing.Point(56, 8)
        Me.lblmain.Name = "lblmain"
        Me.lblmain.Size = New System.Drawing.Size(512, 32)
        Me.lblmain.TabIndex = 1
        Me.lblmain.Text = "Monthly Expense Calculator"
        Me.lblmain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdexit
        '
        Me.cmdexit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdexit.Location = New System.Drawing.Point(8, 320)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(200, 48)
        Me.cmdexit.TabIndex = 2
        Me.cmdexit.Text = "End Program"
        '
        'lblcopyright
        '
        Me.lblcopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcopyright.Location = New System.Drawing.Point(384, 328)
        Me.lblcopyright.Name = "lblcopyright"
        Me.lblcopyright.Size = New System.Drawing.Size(240, 40)
        Me.lblcopyright.TabIndex = 3
        Me.lblcopyright.Text = "Copyright 2005 by author.example"
        '
        'cmdclear
        '
        Me.cmdclear.Location = New System.Drawing.Point(8, 192)
        Me.cmdclear.Name = "cmdclear"
        Me.cmdclear.Size = New System.Drawing.Size(120, 32)
        Me.cmdclear.TabIndex = 4
        Me.cmdclear.Text = "Clear Fields"
        '
        'frmmonth
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 374)
        Me.Controls.Add(Me.lblcopyright)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.lblmain)
        Me.Controls.Add(Me.tabmain)
        Me.Name = "frmmonth"
        Me.Text = "Monthly Expense"
        Me.tabmain.ResumeLayout(False)
        Me.tabwelcome.ResumeLayout(False)
        Me.tabmonth.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
