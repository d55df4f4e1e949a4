<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLegoStore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLegoStore))
        Me.txtDeloren = New System.Windows.Forms.TextBox()
        Me.txtWorkshop = New System.Windows.Forms.TextBox()
        Me.txtUnitedNations = New System.Windows.Forms.TextBox()
        Me.txtRestaurant = New System.Windows.Forms.TextBox()
        Me.txtMiniCooper = New System.Windows.Forms.TextBox()
        Me.lblDeloreanQty = New System.Windows.Forms.Label()
        Me.lblMiniCooperQty = New System.Windows.Forms.Label()
        Me.lblRestaurantQty = New System.Windows.Forms.Label()
        Me.lblUnitedNationsQty = New System.Windows.Forms.Label()
        Me.lblWorkshopQty = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblTotalCost = New System.Windows.Forms.Label()
        Me.lblDisplayTotalCost = New System.Windows.Forms.Label()
        Me.lblDeloreanPrice = New System.Windows.Forms.Label()
        Me.lblMiniCooperPrice = New System.Windows.Forms.Label()
        Me.lblRestaurantPrice = New System.Windows.Forms.Label()
        Me.lblUnitedNationsPrice = New System.Windows.Forms.Label()
        Me.lblWorkshopPrice = New System.Windows.Forms.Label()
        Me.lblDisplaySalesTax = New System.Windows.Forms.Label()
        Me.lblSalesTax = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.lblDelorean = New System.Windows.Forms.Label()
        Me.lblMiniCooper = New System.Windows.Forms.Label()
        Me.lblRestaurant = New System.Windows.Forms.Label()
        Me.lblUnitedNations = New System.Windows.Forms.Label()
        Me.lblWorkshop = New System.Windows.Forms.Label()
        Me.lblSubtotal = New System.Windows.Forms.Label()
        Me.lblDisplaySubtotal = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.picMiniCooper = New System.Windows.Forms.PictureBox()
        Me.picRestaurant = New System.Windows.Forms.PictureBox()
        Me.picUnitedNations = New System.Windows.Forms.PictureBox()
        Me.picWorskop = New System.Windows.Forms.PictureBox()
        Me.picDelorean = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMiniCooper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRestaurant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUnitedNations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWorskop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDelorean, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDeloren
        '
        Me.txtDeloren.Location = New System.Drawing.Point(167, 174)
        Me.txtDeloren.Name = "txtDeloren"
        Me.txtDeloren.Size = New System.Drawing.Size(46, 20)
        Me.txtDeloren.TabIndex = 5
        '
        'txtWorkshop
        '
        Me.txtWorkshop.Location = New System.Drawing.Point(167, 578)
        Me.txtWorkshop.Name = "txtWorkshop"
        Me.txtWorkshop.Size = New System.Drawing.Size(46, 20)
        Me.txtWorkshop.TabIndex = 9
        '
        'txtUnitedNations
        '
        Me.txtUnitedNations.Location = New System.Drawing.Point(167, 477)
        Me.txtUnitedNations.Name = "txtUnitedNations"
        Me.txtUnitedNations.Size = New System.Drawing.Size(46, 20)
        Me.txtUnitedNations.TabIndex = 8
        '
        'txtRestaurant
        '
        Me.txtRestaurant.Location = New System.Drawing.Point(167, 376)
        Me.txtRestaurant.Name = "txtRestaurant"
        Me.txtRestaurant.Size = New System.Drawing.Size(46, 20)
        Me.txtRestaurant.TabIndex = 7
        '
        'txtMiniCooper
        '
        Me.txtMiniCooper.Location = New System.Drawing.Point(167, 275)
        Me.txtMiniCooper.Name = "txtMiniCooper"
        Me.txtMiniCooper.Size = New System.Drawing.Size(46, 20)
        Me.txtMiniCooper.TabIndex = 6
        '
        'lblDeloreanQty
        '
        Me.lblDeloreanQty.AutoSize = True
        Me.lblDeloreanQty.Location = New System.Drawing.Point(167, 152)
        Me.lblDeloreanQty.Name = "lblDeloreanQty"
        Me.lblDeloreanQty.Size = New System.Drawing.Size(46, 13)
        Me.lblDeloreanQty.TabIndex = 10
        Me.lblDeloreanQty.Text = "Quantity"
        '
        'lblMiniCooperQty
        '
        Me.lblMiniCooperQty.AutoSize = True
        Me.lblMiniCooperQty.Location = New System.Drawing.Point(167, 253)
        Me.lblMiniCooperQty.Name = "lblMiniCooperQty"
        Me.lblMiniCooperQty.Size = New System.Drawing.Size(46, 13)
        Me.lblMiniCooperQty.TabIndex = 11
        Me.lblMiniCooperQty.Text = "Quantity"
        '
        'lblRestaurantQty
        '
        Me.lblRestaurantQty.AutoSize = True
        Me.lblRestaurantQty.Location = New System.Drawing.Point(167, 354)
        Me.lblRestaurantQty.Name = "lblRestaurantQty"
        Me.lblRestaurantQty.Size = New System.Drawing.Size(46, 13)
        Me.lblRestaurantQty.TabIndex = 12
        Me.lblRestaurantQty.Text = "Quantity"
        '
        'lblUnitedNationsQty
        '
        Me.lblUnitedNationsQty.AutoSize = True
        Me.lblUnitedNationsQty.Location = New System.Drawing.Point(167, 455)
        Me.lblUnitedNationsQty.Name = "lblUnitedNationsQty"
        Me.lblUnitedNationsQty.Size = New System.Drawing.Size(46, 13)
        Me.lblUnitedNationsQty.TabIndex = 13
        Me.lblUnitedNationsQty.Text = "Quantity"
        '
        'lblWorkshopQty
        '
        Me.lblWorkshopQty.AutoSize = True
        Me.lblWorkshopQty.Location = New System.Drawing.Point(167, 556)
        Me.lblWorkshopQty.Name = "lblWorkshopQty"
        Me.lblWorkshopQty.Size = New System.Drawing.Size(46, 13)
        Me.lblWorkshopQty.TabIndex = 14
        Me.lblWorkshopQty.Text = "Quantity"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(38, 641)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(81, 36)
        Me.btnCalculate.TabIndex = 15
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(151, 641)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(81, 36)
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "Clea&r"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(379, 641)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(81, 36)
        Me.btnExit.TabIndex = 27
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblTotalCost
        '
        Me.lblTotalCost.AutoSize = True
        Me.lblTotalCost.Location = New System.Drawing.Point(393, 437)
        Me.lblTotalCost.Name = "lblTotalCost"
        Me.lblTotalCost.Size = New System.Drawing.Size(55, 13)
        Me.lblTotalCost.TabIndex = 18
        Me.lblTotalCost.Text = "Total Cost"
        '
        'lblDisplayTotalCost
        '
        Me.lblDisplayTotalCost.AutoSize = True
        Me.lblDisplayTotalCost.Location = New System.Drawing.Point(396, 455)
        Me.lblDisplayTotalCost.Name = "lblDisplayTotalCost"
        Me.lblDisplayTotalCost.Size = New System.Drawing.Size(34, 13)
        Me.lblDisplayTotalCost.TabIndex = 19
        Me.lblDisplayTotalCost.Text = "$0.00"
        '
        'lblDeloreanPrice
        '
        Me.lblDeloreanPrice.AutoSize = True
        Me.lblDeloreanPrice.Location = New System.Drawing.Point(232, 176)
        Me.lblDeloreanPrice.Name = "lblDeloreanPrice"
        Me.lblDeloreanPrice.Size = New System.Drawing.Size(40, 13)
        Me.lblDeloreanPrice.TabIndex = 20
        Me.lblDeloreanPrice.Text = "$34.99"
        '
        'lblMiniCooperPrice
        '
        Me.lblMiniCooperPrice.AutoSize = True
        Me.lblMiniCooperPrice.Location = New System.Drawing.Point(232, 278)
        Me.lblMiniCooperPrice.Name = "lblMiniCooperPrice"
        Me.lblMiniCooperPrice.Size = New System.Drawing.Size(40, 13)
        Me.lblMiniCooperPrice.TabIndex = 21
        Me.lblMiniCooperPrice.Text = "$99.99"
        '
        'lblRestaurantPrice
        '
        Me.lblRestaurantPrice.AutoSize = True
        Me.lblRestaurantPrice.Location = New System.Drawing.Point(232, 379)
        Me.lblRestaurantPrice.Name = "lblRestaurantPrice"
        Me.lblRestaurantPrice.Size = New System.Drawing.Size(46, 13)
        Me.lblRestaurantPrice.TabIndex = 22
        Me.lblRestaurantPrice.Text = "$159.99"
        '
        'lblUnitedNationsPrice
        '
        Me.lblUnitedNationsPrice.AutoSize = True
        Me.lblUnitedNationsPrice.Location = New System.Drawing.Point(232, 480)
        Me.lblUnitedNationsPrice.Name = "lblUnitedNationsPrice"
        Me.lblUnitedNationsPrice.Size = New System.Drawing.Size(40, 13)
        Me.lblUnitedNationsPrice.TabIndex = 23
        Me.lblUnitedNationsPrice.Text = "$49.99"
        '
        'lblWorkshopPrice
        '
        Me.lblWorkshopPrice.AutoSize = True
        Me.lblWorkshopPrice.Location = New System.Drawing.Point(232, 581)
        Me.lblWorkshopPrice.Name = "lblWorkshopPrice"
        Me.lblWorkshopPrice.Size = New System.Drawing.Size(40, 13)
        Me.lblWorkshopPrice.TabIndex = 24
        Me.lblWorkshopPrice.Text = "$69.99"
        '
        'lblDisplaySalesTax
        '
        Me.lblDisplaySalesTax.AutoSize = True
        Me.lblDisplaySalesTax.Location = New System.Drawing.Point(393, 334)
        Me.lblDisplaySalesTax.Name = "lblDisplaySalesTax"
        Me.lblDisplaySalesTax.Size = New System.Drawing.Size(34, 13)
        Me.lblDisplaySalesTax.TabIndex = 25
        Me.lblDisplaySalesTax.Text = "$0.00"
        '
        'lblSalesTax
        '
        Me.lblSalesTax.AutoSize = True
        Me.lblSalesTax.Location = New System.Drawing.Point(393, 316)
        Me.lblSalesTax.Name = "lblSalesTax"
        Me.lblSalesTax.Size = New System.Drawing.Size(54, 13)
        Me.lblSalesTax.TabIndex = 26
        Me.lblSalesTax.Text = "Sales Tax"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(265, 641)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(81, 36)
        Me.btnPrint.TabIndex = 17
        Me.btnPrint.Text = "&Print Receipt"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'lblDelorean
        '
        Me.lblDelorean.AutoSize = True
        Me.lblDelorean.Location = New System.Drawing.Point(39, 128)
        Me.lblDelorean.Name = "lblDelorean"
        Me.lblDelorean.Size = New System.Drawing.Size(87, 13)
        Me.lblDelorean.TabIndex = 28
        Me.lblDelorean.Text = "21103 DeLorean"
        '
        'lblMiniCooper
        '
        Me.lblMiniCooper.AutoSize = True
        Me.lblMiniCooper.Location = New System.Drawing.Point(39, 229)
        Me.lblMiniCooper.Name = "lblMiniCooper"
        Me.lblMiniCooper.Size = New System.Drawing.Size(96, 13)
        Me.lblMiniCooper.TabIndex = 29
        Me.lblMiniCooper.Text = "10242 Mini Cooper"
        '
        'lblRestaurant
        '
        Me.lblRestaurant.AutoSize = True
        Me.lblRestaurant.Location = New System.Drawing.Point(39, 330)
        Me.lblRestaurant.Name = "lblRestaurant"
        Me.lblRestaurant.Size = New System.Drawing.Size(92, 13)
        Me.lblRestaurant.TabIndex = 30
        Me.lblRestaurant.Text = "10243 Restaurant"
        '
        'lblUnitedNations
        '
        Me.lblUnitedNations.AutoSize = True
        Me.lblUnitedNations.Location = New System.Drawing.Point(38, 431)
        Me.lblUnitedNations.Name = "lblUnitedNations"
        Me.lblUnitedNations.Size = New System.Drawing.Size(75, 13)
        Me.lblUnitedNations.TabIndex = 31
        Me.lblUnitedNations.Text = "21018 UN HQ"
        '
        'lblWorkshop
        '
        Me.lblWorkshop.AutoSize = True
        Me.lblWorkshop.Location = New System.Drawing.Point(38, 532)
        Me.lblWorkshop.Name = "lblWorkshop"
        Me.lblWorkshop.Size = New System.Drawing.Size(89, 13)
        Me.lblWorkshop.TabIndex = 32
        Me.lblWorkshop.Text = "10245 Workshop"
        '
        'lblSubtotal
        '
        Me.lblSubtotal.AutoSize = True
        Me.lblSubtotal.Location = New System.Drawing.Point(393, 205)
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New System.Drawing.Size(53, 13)
        Me.lblSubtotal.TabIndex = 34
        Me.lblSubtotal.Text = "Sub Total"
        '
        'lblDisplaySubtotal
        '
        Me.lblDisplaySubtotal.AutoSize = True
        Me.lblDisplaySubtotal.Location = New System.Drawing.Point(393, 223)
        Me.lblDisplaySubtotal.Name = "lblDisplaySubtotal"
        Me.lblDisplaySubtotal.Size = New System.Drawing.Size(34, 13)
        Me.lblDisplaySubtotal.TabIndex = 33
        Me.lblDisplaySubtotal.Text = "$0.00"
        '
        'picLogo
        '
        Me.picLogo.Image = My.Resources.Resources.LEGO_logo
        Me.picLogo.Location = New System.Drawing.Point(88, 13)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(100, 90)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabIndex = 35
        Me.picLogo.TabStop = False
        '
        'picMiniCooper
        '
        Me.picMiniCooper.Image = My.Resources.Resources.minicooper1
        Me.picMiniCooper.Location = New System.Drawing.Point(34, 244)
        Me.picMiniCooper.Name = "picMiniCooper"
        Me.picMiniCooper.Size = New System.Drawing.Size(121, 69)
        Me.picMiniCooper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picMiniCooper.TabIndex = 4
        Me.picMiniCooper.TabStop = False
        '
        'picRestaurant
        '
        Me.picRestaurant.Image = My.Resources.Resources.restaurant
        Me.picRestaurant.Location = New System.Drawing.Point(34, 345)
        Me.picRestaurant.Name = "picRestaurant"
        Me.picRestaurant.Size = New System.Drawing.Size(121, 69)
        Me.picRestaurant.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRestaurant.TabIndex = 3
        Me.picRestaurant.TabStop = False
        '
        'picUnitedNations
        '
        Me.picUnitedNations.Image = My.Resources.Resources.UN
        Me.picUnitedNations.Location = New System.Drawing.Point(33, 446)
        Me.picUnitedNations.Name = "picUnitedNations"
        Me.picUnitedNations.Size = New System.Drawing.Size(121, 69)
        Me.picUnitedNations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picUnitedNations.TabIndex = 2
        Me.picUnitedNations.TabStop = False
        '
        'picWorskop
        '
        Me.picWorskop.Image = My.Resources.Resources.workshop
        Me.picWorskop.Location = New System.Drawing.Point(33, 547)
        Me.picWorskop.Name = "picWorskop"
        Me.picWorskop.Size = New System.Drawing.Size(121, 69)
        Me.picWorskop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWorskop.TabIndex = 1
        Me.picWorskop.TabStop = False
        '
        'picDelorean
        '
        Me.picDelorean.Image = My.Resources.Resources.delorean
        Me.picDelorean.Location = New System.Drawing.Point(34, 143)
        Me.picDelorean.Name = "picDelorean"
        Me.picDelorean.Size = New System.Drawing.Size(121, 69)
        Me.picDelorean.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDelorean.TabIndex = 0
        Me.picDelorean.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(202, 44)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(235, 36)
        Me.lblHeader.TabIndex = 36
        Me.lblHeader.Text = "The LEGO Store"
        '
        'frmLegoStore
        '
        Me.AcceptButton = Me.btnCalculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(501, 699)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lblSubtotal)
        Me.Controls.Add(Me.lblDisplaySubtotal)
        Me.Controls.Add(Me.lblWorkshop)
        Me.Controls.Add(Me.lblUnitedNations)
        Me.Controls.Add(Me.lblRestaurant)
        Me.Controls.Add(Me.lblMiniCooper)
        Me.Controls.Add(Me.lblDelorean)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lblSalesTax)
        Me.Controls.Add(Me.lblDisplaySalesTax)
        Me.Controls.Add(Me.lblWorkshopPrice)
        Me.Controls.Add(Me.lblUnitedNationsPrice)
        Me.Controls.Add(Me.lblRestaurantPrice)
        Me.Controls.Add(Me.lblMiniCooperPrice)
        Me.Controls.Add(Me.lblDeloreanPrice)
        Me.Controls.Add(Me.lblDisplayTotalCost)
        Me.Controls.Add(Me.lblTotalCost)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblWorkshopQty)
        Me.Controls.Add(Me.lblUnitedNationsQty)
        Me.Controls.Add(Me.lblRestaurantQty)
        Me.Controls.Add(Me.lblMiniCooperQty)
        Me.Controls.Add(Me.lblDeloreanQty)
        Me.Controls.Add(Me.txtMiniCooper)
        Me.Controls.Add(Me.txtRestaurant)
        Me.Controls.Add(Me.txtUnitedNations)
        Me.Controls.Add(Me.txtWorkshop)
        Me.Controls.Add(Me.txtDeloren)
        Me.Controls.Add(Me.picMiniCooper)
        Me.Controls.Add(Me.picRestaurant)
        Me.Controls.Add(Me.picUnitedNations)
        Me.Controls.Add(Me.picWorskop)
        Me.Controls.Add(Me.picDelorean)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLegoStore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMiniCooper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRestaurant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUnitedNations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWorskop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDelorean, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picDelorean As System.Windows.Forms.PictureBox
    Friend WithEvents picWorskop As System.Windows.Forms.PictureBox
    Friend WithEvents picUnitedNations As System.Windows.Forms.PictureBox
    Friend WithEvents picRestaurant As System.Windows.Forms.PictureBox
    Friend WithEvents picMiniCooper As System.Windows.Forms.PictureBox
    Friend WithEvents txtDeloren As System.Windows.Forms.TextBox
    Friend WithEvents txtWorkshop As System.Windows.Forms.TextBox
    Friend WithEvents txtUnitedNations As System.Windows.Forms.TextBox
    Friend WithEvents txtRestaurant As System.Windows.Forms.TextBox
    Friend WithEvents txtMiniCooper As System.Windows.Forms.TextBox
    Friend WithEvents lblDeloreanQty As System.Windows.Forms.Label
    Friend WithEvents lblMiniCooperQty As System.Windows.Forms.Label
    Friend WithEvents lblRestaurantQty As System.Windows.Forms.Label
    Friend WithEvents lblUnitedNationsQty As System.Windows.Forms.Label
    Friend WithEvents lblWorkshopQty As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblTotalCost As System.Windows.Forms.Label
    Friend WithEvents lblDisplayTotalCost As System.Windows.Forms.Label
    Friend WithEvents lblDeloreanPrice As System.Windows.Forms.Label
    Friend WithEvents lblMiniCooperPrice As System.Windows.Forms.Label
    Friend WithEvents lblRestaurantPrice As System.Windows.Forms.Label
    Friend WithEvents lblUnitedNationsPrice As System.Windows.Forms.Label
    Friend WithEvents lblWorkshopPrice As System.Windows.Forms.Label
    Friend WithEvents lblDisplaySalesTax As System.Windows.Forms.Label
    Friend WithEvents lblSalesTax As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblDelorean As System.Windows.Forms.Label
    Friend WithEvents lblMiniCooper As System.Windows.Forms.Label
    Friend WithEvents lblRestaurant As System.Windows.Forms.Label
    Friend WithEvents lblUnitedNations As System.Windows.Forms.Label
    Friend WithEvents lblWorkshop As System.Windows.Forms.Label
    Friend WithEvents lblSubtotal As System.Windows.Forms.Label
    Friend WithEvents lblDisplaySubtotal As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label

End Class
