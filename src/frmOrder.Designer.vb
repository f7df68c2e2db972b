<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrder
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrder))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelivery = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliveryPosten = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliveryDHL = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliverySchenker = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliveryOther = New System.Windows.Forms.ToolStripMenuItem()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.lbl_frmTitle = New System.Windows.Forms.Label()
        Me.lbl_OrderId = New System.Windows.Forms.Label()
        Me.lbl_OrderDate = New System.Windows.Forms.Label()
        Me.lbl_OrderCheckId = New System.Windows.Forms.Label()
        Me.lbl_OrderSignature = New System.Windows.Forms.Label()
        Me.btn_OrderId = New System.Windows.Forms.Button()
        Me.btn_OrderDate = New System.Windows.Forms.Button()
        Me.btn_OrderCheckId = New System.Windows.Forms.Button()
        Me.btn_OrderSignature = New System.Windows.Forms.Button()
        Me.lbl_OrderClientId = New System.Windows.Forms.Label()
        Me.lbl_OrderClientName = New System.Windows.Forms.Label()
        Me.lbl_OrderClientPhone = New System.Windows.Forms.Label()
        Me.lbl_OrderPriority = New System.Windows.Forms.Label()
        Me.lbl_OrderStatus = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_OrderRef = New System.Windows.Forms.Label()
        Me.btn_OrderPriority = New System.Windows.Forms.Button()
        Me.btn_OrderStatus = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_DeliveryCompany = New System.Windows.Forms.Button()
        Me.btn_OrderClientId = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.col_Row = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_ProductId = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_Description = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_UnitPriceBeforeTax = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_Unit = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_OrderQty = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_DeliveryQty = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_ResiduelistingQty = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_TaxProcent = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_Tax = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_RowSum = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col_RowNotes = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btn_OrderRefInput = New System.Windows.Forms.Button()
        Me.btn_AddRow = New System.Windows.Forms.Button()
        Me.btn_EditRow = New System.Windows.Forms.Button()
        Me.btn_DeleteRow = New System.Windows.Forms.Button()
        Me.btn_Save = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lbl_NettoPrice = New System.Windows.Forms.Label()
        Me.lbl_TaxProcent = New System.Windows.Forms.Label()
        Me.lbl_Tax = New System.Windows.Forms.Label()
        Me.lbl_BruttoPrice = New System.Windows.Forms.Label()
        Me.lbl_OrderSumToPay = New System.Windows.Forms.Label()
        Me.btn_OrderAmountBeforeTax = New System.Windows.Forms.Button()
        Me.btn_OrderTaxProcent = New System.Windows.Forms.Button()
        Me.btn_OrderTaxAmount = New System.Windows.Forms.Button()
        Me.btn_OrderAmountAfterTax = New System.Windows.Forms.Button()
        Me.btn_OrderAmountTotal = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.mnuDeliveryCompany = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuDeliveryCompanyPosten = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliveryCompanyDHL = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliveryCompanySchenker = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliveryCompanyOther = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeliveryCompanyBussgods = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOrderStatus = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuOrderStatusNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOrderStatusRunning = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOrderStatusClosed = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOrderPriority = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuOrderPriorityNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOrderPriorityQuick = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_OrderClientName = New System.Windows.Forms.Button()
        Me.btn_OrderClientPhone = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuDeliveryCompany.SuspendLayout()
        Me.mnuOrderStatus.SuspendLayout()
        Me.mnuOrderPriority.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuHelp, Me.mnuDelivery})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(669, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuView
        '
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuHelp
        '
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuDelivery
        '
        Me.mnuDelivery.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDeliveryPosten, Me.mnuDeliveryDHL, Me.mnuDeliverySchenker, Me.mnuDeliveryOther})
        Me.mnuDelivery.Name = "mnuDelivery"
        Me.mnuDelivery.Size = New System.Drawing.Size(61, 20)
        Me.mnuDelivery.Text = "&Delivery"
        Me.mnuDelivery.Visible = False
        '
        'mnuDeliveryPosten
        '
        Me.mnuDeliveryPosten.Name = "mnuDeliveryPosten"
        Me.mnuDeliveryPosten.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliveryPosten.Text = "Posten"
        '
        'mnuDeliveryDHL
        '
        Me.mnuDeliveryDHL.Name = "mnuDeliveryDHL"
        Me.mnuDeliveryDHL.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliveryDHL.Text = "DHL"
        '
        'mnuDeliverySchenker
        '
        Me.mnuDeliverySchenker.Name = "mnuDeliverySchenker"
        Me.mnuDeliverySchenker.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliverySchenker.Text = "Schenker"
        '
        'mnuDeliveryOther
        '
        Me.mnuDeliveryOther.Name = "mnuDeliveryOther"
        Me.mnuDeliveryOther.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliveryOther.Text = "Övriga"
        '
        'picTop
        '
        Me.picTop.BackColor = System.Drawing.SystemColors.Highlight
        Me.picTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.picTop.Location = New System.Drawing.Point(0, 24)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(669, 50)
        Me.picTop.TabIndex = 1
        Me.picTop.TabStop = False
        '
        'lbl_frmTitle
        '
        Me.lbl_frmTitle.AutoSize = True
        Me.lbl_frmTitle.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl_frmTitle.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_frmTitle.ForeColor = System.Drawing.Color.White
        Me.lbl_frmTitle.Location = New System.Drawing.Point(66, 37)
        Me.lbl_frmTitle.Name = "lbl_frmTitle"
        Me.lbl_frmTitle.Size = New System.Drawing.Size(169, 26)
        Me.lbl_frmTitle.TabIndex = 2
        Me.lbl_frmTitle.Text = "Skapa nytt ärende"
        '
        'lbl_OrderId
        '
        Me.lbl_OrderId.AutoSize = True
        Me.lbl_OrderId.Location = New System.Drawing.Point(12, 85)
        Me.lbl_OrderId.Name = "lbl_OrderId"
        Me.lbl_OrderId.Size = New System.Drawing.Size(78, 13)
        Me.lbl_OrderId.TabIndex = 3
        Me.lbl_OrderId.Text = "Ärendenummer"
        '
        'lbl_OrderDate
        '
        Me.lbl_OrderDate.AutoSize = True
        Me.lbl_OrderDate.Location = New System.Drawing.Point(122, 85)
        Me.lbl_OrderDate.Name = "lbl_OrderDate"
        Me.lbl_OrderDate.Size = New System.Drawing.Size(38, 13)
        Me.lbl_OrderDate.TabIndex = 4
        Me.lbl_OrderDate.Text = "Datum"
        '
        'lbl_OrderCheckId
        '
        Me.lbl_OrderCheckId.AutoSize = True
        Me.lbl_OrderCheckId.Location = New System.Drawing.Point(208, 85)
        Me.lbl_OrderCheckId.Name = "lbl_OrderCheckId"
        Me.lbl_OrderCheckId.Size = New System.Drawing.Size(79, 13)
        Me.lbl_OrderCheckId.TabIndex = 5
        Me.lbl_OrderCheckId.Text = "Kontrollnummer"
        '
        'lbl_OrderSignature
        '
        Me.lbl_OrderSignature.AutoSize = True
        Me.lbl_OrderSignature.Location = New System.Drawing.Point(504, 85)
        Me.lbl_OrderSignature.Name = "lbl_OrderSignature"
        Me.lbl_OrderSignature.Size = New System.Drawing.Size(46, 13)
        Me.lbl_OrderSignature.TabIndex = 6
        Me.lbl_OrderSignature.Text = "Signatur"
        '
        'btn_OrderId
        '
        Me.btn_OrderId.Location = New System.Drawing.Point(12, 101)
        Me.btn_OrderId.Name = "btn_OrderId"
        Me.btn_OrderId.Size = New System.Drawing.Size(107, 23)
        Me.btn_OrderId.TabIndex = 7
        Me.btn_OrderId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderId.UseVisualStyleBackColor = False
        '
        'btn_OrderDate
        '
        Me.btn_OrderDate.Location = New System.Drawing.Point(125, 101)
        Me.btn_OrderDate.Name = "btn_OrderDate"
        Me.btn_OrderDate.Size = New System.Drawing.Size(79, 23)
        Me.btn_OrderDate.TabIndex = 8
        Me.btn_OrderDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderDate.UseVisualStyleBackColor = False
        '
        'btn_OrderCheckId
        '
        Me.btn_OrderCheckId.Location = New System.Drawing.Point(210, 101)
        Me.btn_OrderCheckId.Name = "btn_OrderCheckId"
        Me.btn_OrderCheckId.Size = New System.Drawing.Size(289, 23)
        Me.btn_OrderCheckId.TabIndex = 9
        Me.btn_OrderCheckId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderCheckId.UseVisualStyleBackColor = False
        '
        'btn_OrderSignature
        '
        Me.btn_OrderSignature.Location = New System.Drawing.Point(505, 101)
        Me.btn_OrderSignature.Name = "btn_OrderSignature"
        Me.btn_OrderSignature.Size = New System.Drawing.Size(152, 23)
        Me.btn_OrderSignature.TabIndex = 10
        Me.btn_OrderSignature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderSignature.UseVisualStyleBackColor = False
        '
        'lbl_OrderClientId
        '
        Me.lbl_OrderClientId.AutoSize = True
        Me.lbl_OrderClientId.Location = New System.Drawing.Point(12, 140)
        Me.lbl_OrderClientId.Name = "lbl_OrderClientId"
        Me.lbl_OrderClientId.Size = New System.Drawing.Size(69, 13)
        Me.lbl_OrderClientId.TabIndex = 11
        Me.lbl_OrderClientId.Text = "Kundnummer"
        '
        'lbl_OrderClientName
        '
        Me.lbl_OrderClientName.AutoSize = True
        Me.lbl_OrderClientName.Location = New System.Drawing.Point(12, 165)
        Me.lbl_OrderClientName.Name = "lbl_OrderClientName"
        Me.lbl_OrderClientName.Size = New System.Drawing.Size(35, 13)
        Me.lbl_OrderClientName.TabIndex = 12
        Me.lbl_OrderClientName.Text = "Namn"
        '
        'lbl_OrderClientPhone
        '
        Me.lbl_OrderClientPhone.AutoSize = True
        Me.lbl_OrderClientPhone.Location = New System.Drawing.Point(12, 190)
        Me.lbl_OrderClientPhone.Name = "lbl_OrderClientPhone"
        Me.lbl_OrderClientPhone.Size = New System.Drawing.Size(43, 13)
        Me.lbl_OrderClientPhone.TabIndex = 13
        Me.lbl_OrderClientPhone.Text = "Telefon"
        '
        'lbl_OrderPriority
        '
        Me.lbl_OrderPriority.AutoSize = True
        Me.lbl_OrderPriority.Location = New System.Drawing.Point(430, 140)
        Me.lbl_OrderPriority.Name = "lbl_OrderPriority"
        Me.lbl_OrderPriority.Size = New System.Drawing.Size(42, 13)
        Me.lbl_OrderPriority.TabIndex = 14
        Me.lbl_OrderPriority.Text = "Prioritet"
        '
        'lbl_OrderStatus
        '
        Me.lbl_OrderStatus.AutoSize = True
        Me.lbl_OrderStatus.Location = New System.Drawing.Point(430, 165)
        Me.lbl_OrderStatus.Name = "lbl_OrderStatus"
        Me.lbl_OrderStatus.Size = New System.Drawing.Size(37, 13)
        Me.lbl_OrderStatus.TabIndex = 15
        Me.lbl_OrderStatus.Text = "Status"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(322, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 16
        '
        'lbl_OrderRef
        '
        Me.lbl_OrderRef.AutoSize = True
        Me.lbl_OrderRef.Location = New System.Drawing.Point(12, 226)
        Me.lbl_OrderRef.Name = "lbl_OrderRef"
        Me.lbl_OrderRef.Size = New System.Drawing.Size(67, 13)
        Me.lbl_OrderRef.TabIndex = 17
        Me.lbl_OrderRef.Text = "Referenstext"
        '
        'btn_OrderPriority
        '
        Me.btn_OrderPriority.BackColor = System.Drawing.SystemColors.Control
        Me.btn_OrderPriority.Location = New System.Drawing.Point(505, 135)
        Me.btn_OrderPriority.Name = "btn_OrderPriority"
        Me.btn_OrderPriority.Size = New System.Drawing.Size(152, 23)
        Me.btn_OrderPriority.TabIndex = 19
        Me.btn_OrderPriority.Text = "Normal"
        Me.btn_OrderPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderPriority.UseVisualStyleBackColor = False
        '
        'btn_OrderStatus
        '
        Me.btn_OrderStatus.Location = New System.Drawing.Point(505, 160)
        Me.btn_OrderStatus.Name = "btn_OrderStatus"
        Me.btn_OrderStatus.Size = New System.Drawing.Size(152, 23)
        Me.btn_OrderStatus.TabIndex = 20
        Me.btn_OrderStatus.Text = "Nytt ärende"
        Me.btn_OrderStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderStatus.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(430, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Transportsätt"
        '
        'btn_DeliveryCompany
        '
        Me.btn_DeliveryCompany.Location = New System.Drawing.Point(505, 185)
        Me.btn_DeliveryCompany.Name = "btn_DeliveryCompany"
        Me.btn_DeliveryCompany.Size = New System.Drawing.Size(152, 23)
        Me.btn_DeliveryCompany.TabIndex = 22
        Me.btn_DeliveryCompany.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DeliveryCompany.UseVisualStyleBackColor = False
        '
        'btn_OrderClientId
        '
        Me.btn_OrderClientId.Location = New System.Drawing.Point(125, 135)
        Me.btn_OrderClientId.Name = "btn_OrderClientId"
        Me.btn_OrderClientId.Size = New System.Drawing.Size(119, 23)
        Me.btn_OrderClientId.TabIndex = 23
        Me.btn_OrderClientId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderClientId.UseVisualStyleBackColor = False
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.col_Row, Me.col_ProductId, Me.col_Description, Me.col_UnitPriceBeforeTax, Me.col_Unit, Me.col_OrderQty, Me.col_DeliveryQty, Me.col_ResiduelistingQty, Me.col_TaxProcent, Me.col_Tax, Me.col_RowSum, Me.col_RowNotes})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(12, 250)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(645, 114)
        Me.ListView1.TabIndex = 26
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'col_Row
        '
        Me.col_Row.Text = "Rad"
        Me.col_Row.Width = 40
        '
        'col_ProductId
        '
        Me.col_ProductId.Text = "Produkt nr"
        Me.col_ProductId.Width = 100
        '
        'col_Description
        '
        Me.col_Description.Text = "Varubeskrivning"
        Me.col_Description.Width = 175
        '
        'col_UnitPriceBeforeTax
        '
        Me.col_UnitPriceBeforeTax.Text = "Enhetspris"
        Me.col_UnitPriceBeforeTax.Width = 80
        '
        'col_Unit
        '
        Me.col_Unit.Text = "Enhet"
        Me.col_Unit.Width = 50
        '
        'col_OrderQty
        '
        Me.col_OrderQty.Text = "Order. ant"
        Me.col_OrderQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.col_OrderQty.Width = 70
        '
        'col_DeliveryQty
        '
        Me.col_DeliveryQty.Text = "Lev. ant"
        Me.col_DeliveryQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.col_DeliveryQty.Width = 70
        '
        'col_ResiduelistingQty
        '
        Me.col_ResiduelistingQty.Text = "Rest. ant"
        Me.col_ResiduelistingQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.col_ResiduelistingQty.Width = 70
        '
        'col_TaxProcent
        '
        Me.col_TaxProcent.Text = "Moms %"
        '
        'col_Tax
        '
        Me.col_Tax.Text = "Moms (SEK)"
        Me.col_Tax.Width = 80
        '
        'col_RowSum
        '
        Me.col_RowSum.Text = "Radsumma"
        Me.col_RowSum.Width = 80
        '
        'col_RowNotes
        '
        Me.col_RowNotes.Text = "Radnotering"
        Me.col_RowNotes.Width = 200
        '
        'btn_OrderRefInput
        '
        Me.btn_OrderRefInput.Location = New System.Drawing.Point(125, 221)
        Me.btn_OrderRefInput.Name = "btn_OrderRefInput"
        Me.btn_OrderRefInput.Size = New System.Drawing.Size(532, 23)
        Me.btn_OrderRefInput.TabIndex = 18
        Me.btn_OrderRefInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderRefInput.UseVisualStyleBackColor = False
        '
        'btn_AddRow
        '
        Me.btn_AddRow.Location = New System.Drawing.Point(12, 370)
        Me.btn_AddRow.Name = "btn_AddRow"
        Me.btn_AddRow.Size = New System.Drawing.Size(78, 23)
        Me.btn_AddRow.TabIndex = 27
        Me.btn_AddRow.Text = "Lägg till"
        Me.btn_AddRow.UseVisualStyleBackColor = False
        '
        'btn_EditRow
        '
        Me.btn_EditRow.Location = New System.Drawing.Point(96, 370)
        Me.btn_EditRow.Name = "btn_EditRow"
        Me.btn_EditRow.Size = New System.Drawing.Size(78, 23)
        Me.btn_EditRow.TabIndex = 28
        Me.btn_EditRow.Text = "Ändra"
        Me.btn_EditRow.UseVisualStyleBackColor = False
        '
        'btn_DeleteRow
        '
        Me.btn_DeleteRow.Location = New System.Drawing.Point(180, 370)
        Me.btn_DeleteRow.Name = "btn_DeleteRow"
        Me.btn_DeleteRow.Size = New System.Drawing.Size(78, 23)
        Me.btn_DeleteRow.TabIndex = 29
        Me.btn_DeleteRow.Text = "Ta bort"
        Me.btn_DeleteRow.UseVisualStyleBackColor = False
        '
        'btn_Save
        '
        Me.btn_Save.Location = New System.Drawing.Point(495, 370)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(78, 23)
        Me.btn_Save.TabIndex = 30
        Me.btn_Save.Text = "Spara"
        Me.btn_Save.UseVisualStyleBackColor = False
        '
        'btn_Close
        '
        Me.btn_Close.Location = New System.Drawing.Point(579, 370)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(78, 23)
        Me.btn_Close.TabIndex = 31
        Me.btn_Close.Text = "Stäng"
        Me.btn_Close.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 466)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(669, 22)
        Me.StatusStrip1.TabIndex = 32
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lbl_NettoPrice
        '
        Me.lbl_NettoPrice.AutoSize = True
        Me.lbl_NettoPrice.Location = New System.Drawing.Point(9, 415)
        Me.lbl_NettoPrice.Name = "lbl_NettoPrice"
        Me.lbl_NettoPrice.Size = New System.Drawing.Size(33, 13)
        Me.lbl_NettoPrice.TabIndex = 33
        Me.lbl_NettoPrice.Text = "Netto"
        '
        'lbl_TaxProcent
        '
        Me.lbl_TaxProcent.AutoSize = True
        Me.lbl_TaxProcent.Location = New System.Drawing.Point(92, 416)
        Me.lbl_TaxProcent.Name = "lbl_TaxProcent"
        Me.lbl_TaxProcent.Size = New System.Drawing.Size(46, 13)
        Me.lbl_TaxProcent.TabIndex = 34
        Me.lbl_TaxProcent.Text = "Moms %"
        '
        'lbl_Tax
        '
        Me.lbl_Tax.AutoSize = True
        Me.lbl_Tax.Location = New System.Drawing.Point(176, 415)
        Me.lbl_Tax.Name = "lbl_Tax"
        Me.lbl_Tax.Size = New System.Drawing.Size(65, 13)
        Me.lbl_Tax.TabIndex = 35
        Me.lbl_Tax.Text = "Moms (SEK)"
        '
        'lbl_BruttoPrice
        '
        Me.lbl_BruttoPrice.AutoSize = True
        Me.lbl_BruttoPrice.Location = New System.Drawing.Point(260, 416)
        Me.lbl_BruttoPrice.Name = "lbl_BruttoPrice"
        Me.lbl_BruttoPrice.Size = New System.Drawing.Size(35, 13)
        Me.lbl_BruttoPrice.TabIndex = 36
        Me.lbl_BruttoPrice.Text = "Brutto"
        '
        'lbl_OrderSumToPay
        '
        Me.lbl_OrderSumToPay.AutoSize = True
        Me.lbl_OrderSumToPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_OrderSumToPay.Location = New System.Drawing.Point(492, 415)
        Me.lbl_OrderSumToPay.Name = "lbl_OrderSumToPay"
        Me.lbl_OrderSumToPay.Size = New System.Drawing.Size(105, 13)
        Me.lbl_OrderSumToPay.TabIndex = 37
        Me.lbl_OrderSumToPay.Text = "Summa att betala"
        '
        'btn_OrderAmountBeforeTax
        '
        Me.btn_OrderAmountBeforeTax.BackColor = System.Drawing.Color.White
        Me.btn_OrderAmountBeforeTax.Location = New System.Drawing.Point(12, 431)
        Me.btn_OrderAmountBeforeTax.Name = "btn_OrderAmountBeforeTax"
        Me.btn_OrderAmountBeforeTax.Size = New System.Drawing.Size(78, 23)
        Me.btn_OrderAmountBeforeTax.TabIndex = 38
        Me.btn_OrderAmountBeforeTax.Text = "0,00"
        Me.btn_OrderAmountBeforeTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_OrderAmountBeforeTax.UseVisualStyleBackColor = False
        '
        'btn_OrderTaxProcent
        '
        Me.btn_OrderTaxProcent.BackColor = System.Drawing.Color.White
        Me.btn_OrderTaxProcent.Location = New System.Drawing.Point(95, 431)
        Me.btn_OrderTaxProcent.Name = "btn_OrderTaxProcent"
        Me.btn_OrderTaxProcent.Size = New System.Drawing.Size(78, 23)
        Me.btn_OrderTaxProcent.TabIndex = 39
        Me.btn_OrderTaxProcent.Text = "0,00"
        Me.btn_OrderTaxProcent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_OrderTaxProcent.UseVisualStyleBackColor = False
        '
        'btn_OrderTaxAmount
        '
        Me.btn_OrderTaxAmount.BackColor = System.Drawing.Color.White
        Me.btn_OrderTaxAmount.Location = New System.Drawing.Point(179, 431)
        Me.btn_OrderTaxAmount.Name = "btn_OrderTaxAmount"
        Me.btn_OrderTaxAmount.Size = New System.Drawing.Size(78, 23)
        Me.btn_OrderTaxAmount.TabIndex = 40
        Me.btn_OrderTaxAmount.Text = "0,00"
        Me.btn_OrderTaxAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_OrderTaxAmount.UseVisualStyleBackColor = False
        '
        'btn_OrderAmountAfterTax
        '
        Me.btn_OrderAmountAfterTax.BackColor = System.Drawing.Color.White
        Me.btn_OrderAmountAfterTax.Location = New System.Drawing.Point(263, 431)
        Me.btn_OrderAmountAfterTax.Name = "btn_OrderAmountAfterTax"
        Me.btn_OrderAmountAfterTax.Size = New System.Drawing.Size(78, 23)
        Me.btn_OrderAmountAfterTax.TabIndex = 41
        Me.btn_OrderAmountAfterTax.Text = "0,00"
        Me.btn_OrderAmountAfterTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_OrderAmountAfterTax.UseVisualStyleBackColor = False
        '
        'btn_OrderAmountTotal
        '
        Me.btn_OrderAmountTotal.BackColor = System.Drawing.Color.Green
        Me.btn_OrderAmountTotal.ForeColor = System.Drawing.Color.White
        Me.btn_OrderAmountTotal.Location = New System.Drawing.Point(495, 431)
        Me.btn_OrderAmountTotal.Name = "btn_OrderAmountTotal"
        Me.btn_OrderAmountTotal.Size = New System.Drawing.Size(162, 23)
        Me.btn_OrderAmountTotal.TabIndex = 42
        Me.btn_OrderAmountTotal.Text = "0,00"
        Me.btn_OrderAmountTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_OrderAmountTotal.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(669, 488)
        Me.ShapeContainer1.TabIndex = 43
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.White
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -12
        Me.LineShape2.X2 = 787
        Me.LineShape2.Y1 = 406
        Me.LineShape2.Y2 = 406
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ButtonShadow
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -131
        Me.LineShape1.X2 = 675
        Me.LineShape1.Y1 = 405
        Me.LineShape1.Y2 = 405
        '
        'mnuDeliveryCompany
        '
        Me.mnuDeliveryCompany.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDeliveryCompanyPosten, Me.mnuDeliveryCompanyDHL, Me.mnuDeliveryCompanySchenker, Me.mnuDeliveryCompanyOther})
        Me.mnuDeliveryCompany.Name = "mnuDeliveryCompany"
        Me.mnuDeliveryCompany.Size = New System.Drawing.Size(123, 92)
        '
        'mnuDeliveryCompanyPosten
        '
        Me.mnuDeliveryCompanyPosten.Checked = True
        Me.mnuDeliveryCompanyPosten.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuDeliveryCompanyPosten.Name = "mnuDeliveryCompanyPosten"
        Me.mnuDeliveryCompanyPosten.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliveryCompanyPosten.Text = "Posten"
        '
        'mnuDeliveryCompanyDHL
        '
        Me.mnuDeliveryCompanyDHL.Name = "mnuDeliveryCompanyDHL"
        Me.mnuDeliveryCompanyDHL.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliveryCompanyDHL.Text = "DHL"
        '
        'mnuDeliveryCompanySchenker
        '
        Me.mnuDeliveryCompanySchenker.Name = "mnuDeliveryCompanySchenker"
        Me.mnuDeliveryCompanySchenker.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliveryCompanySchenker.Text = "Schenker"
        '
        'mnuDeliveryCompanyOther
        '
        Me.mnuDeliveryCompanyOther.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDeliveryCompanyBussgods})
        Me.mnuDeliveryCompanyOther.Name = "mnuDeliveryCompanyOther"
        Me.mnuDeliveryCompanyOther.Size = New System.Drawing.Size(122, 22)
        Me.mnuDeliveryCompanyOther.Text = "Övriga"
        '
        'mnuDeliveryCompanyBussgods
        '
        Me.mnuDeliveryCompanyBussgods.Name = "mnuDeliveryCompanyBussgods"
        Me.mnuDeliveryCompanyBussgods.Size = New System.Drawing.Size(124, 22)
        Me.mnuDeliveryCompanyBussgods.Text = "Bussgods"
        '
        'mnuOrderStatus
        '
        Me.mnuOrderStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOrderStatusNew, Me.mnuOrderStatusRunning, Me.mnuOrderStatusClosed})
        Me.mnuOrderStatus.Name = "mnuOrderStatus"
        Me.mnuOrderStatus.Size = New System.Drawing.Size(170, 70)
        '
        'mnuOrderStatusNew
        '
        Me.mnuOrderStatusNew.Name = "mnuOrderStatusNew"
        Me.mnuOrderStatusNew.Size = New System.Drawing.Size(169, 22)
        Me.mnuOrderStatusNew.Text = "Nytt ärende"
        '
        'mnuOrderStatusRunning
        '
        Me.mnuOrderStatusRunning.Name = "mnuOrderStatusRunning"
        Me.mnuOrderStatusRunning.Size = New System.Drawing.Size(169, 22)
        Me.mnuOrderStatusRunning.Text = "Under behandling"
        '
        'mnuOrderStatusClosed
        '
        Me.mnuOrderStatusClosed.Name = "mnuOrderStatusClosed"
        Me.mnuOrderStatusClosed.Size = New System.Drawing.Size(169, 22)
        Me.mnuOrderStatusClosed.Text = "Avslutad"
        '
        'mnuOrderPriority
        '
        Me.mnuOrderPriority.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOrderPriorityNormal, Me.mnuOrderPriorityQuick})
        Me.mnuOrderPriority.Name = "mnuOrderPriority"
        Me.mnuOrderPriority.Size = New System.Drawing.Size(136, 48)
        '
        'mnuOrderPriorityNormal
        '
        Me.mnuOrderPriorityNormal.Name = "mnuOrderPriorityNormal"
        Me.mnuOrderPriorityNormal.Size = New System.Drawing.Size(135, 22)
        Me.mnuOrderPriorityNormal.Text = "Normal"
        '
        'mnuOrderPriorityQuick
        '
        Me.mnuOrderPriorityQuick.Name = "mnuOrderPriorityQuick"
        Me.mnuOrderPriorityQuick.Size = New System.Drawing.Size(135, 22)
        Me.mnuOrderPriorityQuick.Text = "Brådskande"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(136, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.ToolStripMenuItem1.Text = "Normal"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.ToolStripMenuItem2.Text = "Brådskande"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        '
        'btn_OrderClientName
        '
        Me.btn_OrderClientName.Location = New System.Drawing.Point(125, 160)
        Me.btn_OrderClientName.Name = "btn_OrderClientName"
        Me.btn_OrderClientName.Size = New System.Drawing.Size(270, 23)
        Me.btn_OrderClientName.TabIndex = 45
        Me.btn_OrderClientName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderClientName.UseVisualStyleBackColor = False
        '
        'btn_OrderClientPhone
        '
        Me.btn_OrderClientPhone.Location = New System.Drawing.Point(125, 185)
        Me.btn_OrderClientPhone.Name = "btn_OrderClientPhone"
        Me.btn_OrderClientPhone.Size = New System.Drawing.Size(270, 23)
        Me.btn_OrderClientPhone.TabIndex = 46
        Me.btn_OrderClientPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderClientPhone.UseVisualStyleBackColor = False
        '
        'frmOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 488)
        Me.Controls.Add(Me.btn_OrderClientPhone)
        Me.Controls.Add(Me.btn_OrderClientName)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_OrderAmountTotal)
        Me.Controls.Add(Me.btn_OrderAmountAfterTax)
        Me.Controls.Add(Me.btn_OrderTaxAmount)
        Me.Controls.Add(Me.btn_OrderTaxProcent)
        Me.Controls.Add(Me.btn_OrderAmountBeforeTax)
        Me.Controls.Add(Me.lbl_OrderSumToPay)
        Me.Controls.Add(Me.lbl_BruttoPrice)
        Me.Controls.Add(Me.lbl_Tax)
        Me.Controls.Add(Me.lbl_TaxProcent)
        Me.Controls.Add(Me.lbl_NettoPrice)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.btn_DeleteRow)
        Me.Controls.Add(Me.btn_EditRow)
        Me.Controls.Add(Me.btn_AddRow)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.btn_OrderClientId)
        Me.Controls.Add(Me.btn_DeliveryCompany)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_OrderStatus)
        Me.Controls.Add(Me.btn_OrderPriority)
        Me.Controls.Add(Me.btn_OrderRefInput)
        Me.Controls.Add(Me.lbl_OrderRef)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_OrderStatus)
        Me.Controls.Add(Me.lbl_OrderPriority)
        Me.Controls.Add(Me.lbl_OrderClientPhone)
        Me.Controls.Add(Me.lbl_OrderClientName)
        Me.Controls.Add(Me.lbl_OrderClientId)
        Me.Controls.Add(Me.btn_OrderSignature)
        Me.Controls.Add(Me.btn_OrderCheckId)
        Me.Controls.Add(Me.btn_OrderDate)
        Me.Controls.Add(Me.btn_OrderId)
        Me.Controls.Add(Me.lbl_OrderSignature)
        Me.Controls.Add(Me.lbl_OrderCheckId)
        Me.Controls.Add(Me.lbl_OrderDate)
        Me.Controls.Add(Me.lbl_OrderId)
        Me.Controls.Add(Me.lbl_frmTitle)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmOrder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuDeliveryCompany.ResumeLayout(False)
        Me.mnuOrderStatus.ResumeLayout(False)
        Me.mnuOrderPriority.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_frmTitle As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderId As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderDate As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderCheckId As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderSignature As System.Windows.Forms.Label
    Friend WithEvents btn_OrderId As System.Windows.Forms.Button
    Friend WithEvents btn_OrderDate As System.Windows.Forms.Button
    Friend WithEvents btn_OrderCheckId As System.Windows.Forms.Button
    Friend WithEvents btn_OrderSignature As System.Windows.Forms.Button
    Friend WithEvents lbl_OrderClientId As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderClientName As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderClientPhone As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderPriority As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderStatus As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderRef As System.Windows.Forms.Label
    Friend WithEvents btn_OrderPriority As System.Windows.Forms.Button
    Friend WithEvents btn_OrderStatus As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_DeliveryCompany As System.Windows.Forms.Button
    Friend WithEvents btn_OrderClientId As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents col_Row As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_ProductId As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_Description As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_UnitPriceBeforeTax As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_Unit As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_OrderQty As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_DeliveryQty As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_ResiduelistingQty As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_TaxProcent As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_Tax As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_RowSum As System.Windows.Forms.ColumnHeader
    Friend WithEvents col_RowNotes As System.Windows.Forms.ColumnHeader
    Friend WithEvents btn_OrderRefInput As System.Windows.Forms.Button
    Friend WithEvents btn_AddRow As System.Windows.Forms.Button
    Friend WithEvents btn_EditRow As System.Windows.Forms.Button
    Friend WithEvents btn_DeleteRow As System.Windows.Forms.Button
    Friend WithEvents btn_Save As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbl_NettoPrice As System.Windows.Forms.Label
    Friend WithEvents lbl_TaxProcent As System.Windows.Forms.Label
    Friend WithEvents lbl_Tax As System.Windows.Forms.Label
    Friend WithEvents lbl_BruttoPrice As System.Windows.Forms.Label
    Friend WithEvents lbl_OrderSumToPay As System.Windows.Forms.Label
    Friend WithEvents btn_OrderAmountBeforeTax As System.Windows.Forms.Button
    Friend WithEvents btn_OrderTaxProcent As System.Windows.Forms.Button
    Friend WithEvents btn_OrderTaxAmount As System.Windows.Forms.Button
    Friend WithEvents btn_OrderAmountAfterTax As System.Windows.Forms.Button
    Friend WithEvents btn_OrderAmountTotal As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents mnuDelivery As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryPosten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryDHL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliverySchenker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryOther As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryCompany As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuDeliveryCompanyPosten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryCompanyDHL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryCompanySchenker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryCompanyOther As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeliveryCompanyBussgods As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrderStatus As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuOrderStatusNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrderStatusRunning As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrderStatusClosed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrderPriority As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuOrderPriorityNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrderPriorityQuick As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_OrderClientName As System.Windows.Forms.Button
    Friend WithEvents btn_OrderClientPhone As System.Windows.Forms.Button
End Class
