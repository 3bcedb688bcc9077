<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProductsMain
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Header = New System.Windows.Forms.Panel()
        Me.LAB_APP_NAME = New System.Windows.Forms.Label()
        Me.Guna2ControlBox1 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.PANAL_BUTTONS = New System.Windows.Forms.FlowLayoutPanel()
        Me.BTN_PRODUCTS = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_INVOICES = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_INVOICE_SEARCH = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_PRODUCT_TRANSACTIONS = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_FINANCIAL_TRANSACTION = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_INSTALLMENT_PLANS = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_CATEGORY = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_BRAND = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_COLOR = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_SIZE = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_COUNTRY = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_MATERIAL = New Guna.UI2.WinForms.Guna2Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.START_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.END_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.BTN_VIEW = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Header.SuspendLayout()
        Me.PANAL_BUTTONS.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Header
        '
        Me.Header.Controls.Add(Me.LAB_APP_NAME)
        Me.Header.Controls.Add(Me.Guna2ControlBox2)
        Me.Header.Controls.Add(Me.Guna2ControlBox1)
        Me.Header.BackColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.Header.Dock = System.Windows.Forms.DockStyle.Top
        Me.Header.Location = New System.Drawing.Point(0, 0)
        Me.Header.Name = "Header"
        Me.Header.Size = New System.Drawing.Size(1280, 56)
        Me.Header.TabIndex = 0
        '
        'LAB_APP_NAME
        '
        Me.LAB_APP_NAME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_APP_NAME.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_APP_NAME.ForeColor = System.Drawing.Color.White
        Me.LAB_APP_NAME.Location = New System.Drawing.Point(830, 10)
        Me.LAB_APP_NAME.Name = "LAB_APP_NAME"
        Me.LAB_APP_NAME.Size = New System.Drawing.Size(440, 36)
        Me.LAB_APP_NAME.TabIndex = 0
        Me.LAB_APP_NAME.Text = "نظام إدارة المنتجات"
        Me.LAB_APP_NAME.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Guna2ControlBox1
        '
        Me.Guna2ControlBox1.FillColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.Guna2ControlBox1.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox1.Location = New System.Drawing.Point(5, 8)
        Me.Guna2ControlBox1.Name = "Guna2ControlBox1"
        Me.Guna2ControlBox1.Size = New System.Drawing.Size(40, 36)
        Me.Guna2ControlBox1.TabIndex = 1
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(50, 8)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(40, 36)
        Me.Guna2ControlBox2.TabIndex = 2
        '
        'PANAL_BUTTONS
        '
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_PRODUCTS)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_INVOICES)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_INVOICE_SEARCH)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_PRODUCT_TRANSACTIONS)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_FINANCIAL_TRANSACTION)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_INSTALLMENT_PLANS)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_CATEGORY)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_BRAND)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_COLOR)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_SIZE)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_COUNTRY)
        Me.PANAL_BUTTONS.Controls.Add(Me.BTN_MATERIAL)
        Me.PANAL_BUTTONS.AutoScroll = True
        Me.PANAL_BUTTONS.BackColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.PANAL_BUTTONS.Dock = System.Windows.Forms.DockStyle.Right
        Me.PANAL_BUTTONS.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PANAL_BUTTONS.Location = New System.Drawing.Point(1070, 56)
        Me.PANAL_BUTTONS.Name = "PANAL_BUTTONS"
        Me.PANAL_BUTTONS.Padding = New System.Windows.Forms.Padding(10)
        Me.PANAL_BUTTONS.Size = New System.Drawing.Size(210, 664)
        Me.PANAL_BUTTONS.TabIndex = 1
        Me.PANAL_BUTTONS.WrapContents = False
        '
        'BTN_PRODUCTS
        '
        Me.BTN_PRODUCTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_PRODUCTS.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_PRODUCTS.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_PRODUCTS.ForeColor = System.Drawing.Color.White
        Me.BTN_PRODUCTS.Location = New System.Drawing.Point(13, 13)
        Me.BTN_PRODUCTS.Name = "BTN_PRODUCTS"
        Me.BTN_PRODUCTS.Size = New System.Drawing.Size(180, 44)
        Me.BTN_PRODUCTS.TabIndex = 0
        Me.BTN_PRODUCTS.Text = "الأصناف"
        '
        'BTN_INVOICES
        '
        Me.BTN_INVOICES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_INVOICES.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_INVOICES.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_INVOICES.ForeColor = System.Drawing.Color.White
        Me.BTN_INVOICES.Location = New System.Drawing.Point(13, 63)
        Me.BTN_INVOICES.Name = "BTN_INVOICES"
        Me.BTN_INVOICES.Size = New System.Drawing.Size(180, 44)
        Me.BTN_INVOICES.TabIndex = 1
        Me.BTN_INVOICES.Text = "الفواتير"
        '
        'BTN_INVOICE_SEARCH
        '
        Me.BTN_INVOICE_SEARCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_INVOICE_SEARCH.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_INVOICE_SEARCH.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_INVOICE_SEARCH.ForeColor = System.Drawing.Color.White
        Me.BTN_INVOICE_SEARCH.Location = New System.Drawing.Point(13, 113)
        Me.BTN_INVOICE_SEARCH.Name = "BTN_INVOICE_SEARCH"
        Me.BTN_INVOICE_SEARCH.Size = New System.Drawing.Size(180, 44)
        Me.BTN_INVOICE_SEARCH.TabIndex = 2
        Me.BTN_INVOICE_SEARCH.Text = "البحث في الفواتير"
        '
        'BTN_PRODUCT_TRANSACTIONS
        '
        Me.BTN_PRODUCT_TRANSACTIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_PRODUCT_TRANSACTIONS.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_PRODUCT_TRANSACTIONS.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_PRODUCT_TRANSACTIONS.ForeColor = System.Drawing.Color.White
        Me.BTN_PRODUCT_TRANSACTIONS.Location = New System.Drawing.Point(13, 163)
        Me.BTN_PRODUCT_TRANSACTIONS.Name = "BTN_PRODUCT_TRANSACTIONS"
        Me.BTN_PRODUCT_TRANSACTIONS.Size = New System.Drawing.Size(180, 44)
        Me.BTN_PRODUCT_TRANSACTIONS.TabIndex = 3
        Me.BTN_PRODUCT_TRANSACTIONS.Text = "حركة المخزون"
        '
        'BTN_FINANCIAL_TRANSACTION
        '
        Me.BTN_FINANCIAL_TRANSACTION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_FINANCIAL_TRANSACTION.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_FINANCIAL_TRANSACTION.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_FINANCIAL_TRANSACTION.ForeColor = System.Drawing.Color.White
        Me.BTN_FINANCIAL_TRANSACTION.Location = New System.Drawing.Point(13, 213)
        Me.BTN_FINANCIAL_TRANSACTION.Name = "BTN_FINANCIAL_TRANSACTION"
        Me.BTN_FINANCIAL_TRANSACTION.Size = New System.Drawing.Size(180, 44)
        Me.BTN_FINANCIAL_TRANSACTION.TabIndex = 4
        Me.BTN_FINANCIAL_TRANSACTION.Text = "المعاملات المالية"
        '
        'BTN_INSTALLMENT_PLANS
        '
        Me.BTN_INSTALLMENT_PLANS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_INSTALLMENT_PLANS.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_INSTALLMENT_PLANS.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_INSTALLMENT_PLANS.ForeColor = System.Drawing.Color.White
        Me.BTN_INSTALLMENT_PLANS.Location = New System.Drawing.Point(13, 263)
        Me.BTN_INSTALLMENT_PLANS.Name = "BTN_INSTALLMENT_PLANS"
        Me.BTN_INSTALLMENT_PLANS.Size = New System.Drawing.Size(180, 44)
        Me.BTN_INSTALLMENT_PLANS.TabIndex = 5
        Me.BTN_INSTALLMENT_PLANS.Text = "الأقساط"
        '
        'BTN_CATEGORY
        '
        Me.BTN_CATEGORY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CATEGORY.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_CATEGORY.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_CATEGORY.ForeColor = System.Drawing.Color.White
        Me.BTN_CATEGORY.Location = New System.Drawing.Point(13, 313)
        Me.BTN_CATEGORY.Name = "BTN_CATEGORY"
        Me.BTN_CATEGORY.Size = New System.Drawing.Size(180, 44)
        Me.BTN_CATEGORY.TabIndex = 6
        Me.BTN_CATEGORY.Text = "الفئات"
        '
        'BTN_BRAND
        '
        Me.BTN_BRAND.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_BRAND.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_BRAND.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_BRAND.ForeColor = System.Drawing.Color.White
        Me.BTN_BRAND.Location = New System.Drawing.Point(13, 363)
        Me.BTN_BRAND.Name = "BTN_BRAND"
        Me.BTN_BRAND.Size = New System.Drawing.Size(180, 44)
        Me.BTN_BRAND.TabIndex = 7
        Me.BTN_BRAND.Text = "البراندات"
        '
        'BTN_COLOR
        '
        Me.BTN_COLOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_COLOR.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_COLOR.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_COLOR.ForeColor = System.Drawing.Color.White
        Me.BTN_COLOR.Location = New System.Drawing.Point(13, 413)
        Me.BTN_COLOR.Name = "BTN_COLOR"
        Me.BTN_COLOR.Size = New System.Drawing.Size(180, 44)
        Me.BTN_COLOR.TabIndex = 8
        Me.BTN_COLOR.Text = "الألوان"
        '
        'BTN_SIZE
        '
        Me.BTN_SIZE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SIZE.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_SIZE.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_SIZE.ForeColor = System.Drawing.Color.White
        Me.BTN_SIZE.Location = New System.Drawing.Point(13, 463)
        Me.BTN_SIZE.Name = "BTN_SIZE"
        Me.BTN_SIZE.Size = New System.Drawing.Size(180, 44)
        Me.BTN_SIZE.TabIndex = 9
        Me.BTN_SIZE.Text = "المقاسات"
        '
        'BTN_COUNTRY
        '
        Me.BTN_COUNTRY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_COUNTRY.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_COUNTRY.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_COUNTRY.ForeColor = System.Drawing.Color.White
        Me.BTN_COUNTRY.Location = New System.Drawing.Point(13, 513)
        Me.BTN_COUNTRY.Name = "BTN_COUNTRY"
        Me.BTN_COUNTRY.Size = New System.Drawing.Size(180, 44)
        Me.BTN_COUNTRY.TabIndex = 10
        Me.BTN_COUNTRY.Text = "بلد المنشأ"
        '
        'BTN_MATERIAL
        '
        Me.BTN_MATERIAL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_MATERIAL.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_MATERIAL.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_MATERIAL.ForeColor = System.Drawing.Color.White
        Me.BTN_MATERIAL.Location = New System.Drawing.Point(13, 563)
        Me.BTN_MATERIAL.Name = "BTN_MATERIAL"
        Me.BTN_MATERIAL.Size = New System.Drawing.Size(180, 44)
        Me.BTN_MATERIAL.TabIndex = 11
        Me.BTN_MATERIAL.Text = "الخامات"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BTN_VIEW)
        Me.Panel1.Controls.Add(Me.END_DATE)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.START_DATE)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ToggleSwitch)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1070, 60)
        Me.Panel1.TabIndex = 2
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Location = New System.Drawing.Point(1000, 18)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.Size = New System.Drawing.Size(50, 24)
        Me.ToggleSwitch.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(940, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "من"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(720, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 24)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "إلى"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'START_DATE
        '
        Me.START_DATE.CustomFormat = "yyyy/MM/dd"
        Me.START_DATE.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.START_DATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.START_DATE.Location = New System.Drawing.Point(780, 15)
        Me.START_DATE.Name = "START_DATE"
        Me.START_DATE.Size = New System.Drawing.Size(155, 30)
        Me.START_DATE.TabIndex = 2
        '
        'END_DATE
        '
        Me.END_DATE.CustomFormat = "yyyy/MM/dd"
        Me.END_DATE.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.END_DATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.END_DATE.Location = New System.Drawing.Point(560, 15)
        Me.END_DATE.Name = "END_DATE"
        Me.END_DATE.Size = New System.Drawing.Size(155, 30)
        Me.END_DATE.TabIndex = 2
        '
        'BTN_VIEW
        '
        Me.BTN_VIEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_VIEW.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_VIEW.FillColor2 = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_VIEW.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_VIEW.ForeColor = System.Drawing.Color.White
        Me.BTN_VIEW.Location = New System.Drawing.Point(420, 12)
        Me.BTN_VIEW.Name = "BTN_VIEW"
        Me.BTN_VIEW.Size = New System.Drawing.Size(120, 36)
        Me.BTN_VIEW.TabIndex = 3
        Me.BTN_VIEW.Text = "عرض"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 116)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1070, 604)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.Header
        Me.Guna2DragControl1.UseTransparentDrag = True
        '
        'frmProductsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1280, 720)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PANAL_BUTTONS)
        Me.Controls.Add(Me.Header)
        Me.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmProductsMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إدارة المنتجات"
        Me.Panel1.ResumeLayout(False)
        Me.PANAL_BUTTONS.ResumeLayout(False)
        Me.Header.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Header As System.Windows.Forms.Panel
    Friend WithEvents LAB_APP_NAME As System.Windows.Forms.Label
    Friend WithEvents Guna2ControlBox1 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents PANAL_BUTTONS As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BTN_PRODUCTS As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_INVOICES As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_INVOICE_SEARCH As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_PRODUCT_TRANSACTIONS As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_FINANCIAL_TRANSACTION As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_INSTALLMENT_PLANS As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_CATEGORY As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_BRAND As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_COLOR As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_SIZE As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_COUNTRY As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_MATERIAL As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToggleSwitch As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents START_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents END_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents BTN_VIEW As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
End Class
