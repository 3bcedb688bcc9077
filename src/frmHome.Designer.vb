<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmHome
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHome))
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BunifuFlatButton4 = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuFlatButton2 = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BTN_Edit_DELETE = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuFlatButton3 = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BTN_ADD_TRANSACTION = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.PNL_MASROFAT = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnQueryMasrofat = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BTN_ADD_MASROFAT = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.PNL_BIANAT_MALYAA = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnQueryMalyaat = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btn_add_bianat_malya = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.PNL_MASROFFAT_MALYAA = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_query_masrofat_malyaa = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuFlatButton6 = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuFlatButton1 = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PNL_HOME = New System.Windows.Forms.Panel()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.Header = New System.Windows.Forms.Panel()
        Me.LAB_USER = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LAB_APP_NAME = New System.Windows.Forms.Label()
        Me.BunifuImageButton2 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTN_MASROFAT_MALYAA = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BTN_BIANAT_MALYA = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BTN_MASROFAT_DRASYA = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.IMG_X = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BTN_CLOSE = New System.Windows.Forms.Label()
        Me.MENU_FILE = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BTN_HOME = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PNL_SETTINGS = New System.Windows.Forms.Panel()
        Me.MENU_ADD_MAR7ALA = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.Panel6.SuspendLayout()
        Me.PNL_MASROFAT.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PNL_BIANAT_MALYAA.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PNL_MASROFFAT_MALYAA.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PNL_HOME.SuspendLayout()
        Me.Header.SuspendLayout()
        CType(Me.BunifuImageButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.IMG_X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_SETTINGS.SuspendLayout()
        Me.SuspendLayout()
        'Panel6
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Location = New System.Drawing.Point(367, 145)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(509, 119)
        Me.Panel6.TabIndex = 8
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(95, 39)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(302, 59)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "الصفحة الرئيسية"
        'BunifuFlatButton4
        Me.BunifuFlatButton4.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuFlatButton4.BorderRadius = 0
        Me.BunifuFlatButton4.ButtonText = "تعديل بيانات المستخدم"
        Me.BunifuFlatButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuFlatButton4.DisabledColor = System.Drawing.Color.Gray
        Me.BunifuFlatButton4.Iconcolor = System.Drawing.Color.Transparent
        Me.BunifuFlatButton4.Iconimage = Nothing
        Me.BunifuFlatButton4.Iconimage_right = CType(resources.GetObject("BunifuFlatButton4.Iconimage_right"), System.Drawing.Image)
        Me.BunifuFlatButton4.Iconimage_right_Selected = Nothing
        Me.BunifuFlatButton4.Iconimage_Selected = Nothing
        Me.BunifuFlatButton4.IconMarginLeft = 0
        Me.BunifuFlatButton4.IconMarginRight = 0
        Me.BunifuFlatButton4.IconRightVisible = True
        Me.BunifuFlatButton4.IconRightZoom = 0R
        Me.BunifuFlatButton4.IconVisible = False
        Me.BunifuFlatButton4.IconZoom = 50.0R
        Me.BunifuFlatButton4.IsTab = False
        Me.BunifuFlatButton4.Location = New System.Drawing.Point(81, 550)
        Me.BunifuFlatButton4.Margin = New System.Windows.Forms.Padding(5)
        Me.BunifuFlatButton4.Name = "BunifuFlatButton4"
        Me.BunifuFlatButton4.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton4.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BunifuFlatButton4.OnHoverTextColor = System.Drawing.Color.White
        Me.BunifuFlatButton4.selected = False
        Me.BunifuFlatButton4.Size = New System.Drawing.Size(511, 59)
        Me.BunifuFlatButton4.TabIndex = 13
        Me.BunifuFlatButton4.Text = "تعديل بيانات المستخدم"
        Me.BunifuFlatButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BunifuFlatButton4.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BunifuFlatButton4.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BunifuFlatButton2
        Me.BunifuFlatButton2.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuFlatButton2.BorderRadius = 0
        Me.BunifuFlatButton2.ButtonText = "اضافة مستخدم جديد"
        Me.BunifuFlatButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuFlatButton2.DisabledColor = System.Drawing.Color.Gray
        Me.BunifuFlatButton2.Iconcolor = System.Drawing.Color.Transparent
        Me.BunifuFlatButton2.Iconimage = Nothing
        Me.BunifuFlatButton2.Iconimage_right = CType(resources.GetObject("BunifuFlatButton2.Iconimage_right"), System.Drawing.Image)
        Me.BunifuFlatButton2.Iconimage_right_Selected = Nothing
        Me.BunifuFlatButton2.Iconimage_Selected = Nothing
        Me.BunifuFlatButton2.IconMarginLeft = 0
        Me.BunifuFlatButton2.IconMarginRight = 0
        Me.BunifuFlatButton2.IconRightVisible = True
        Me.BunifuFlatButton2.IconRightZoom = 0R
        Me.BunifuFlatButton2.IconVisible = False
        Me.BunifuFlatButton2.IconZoom = 50.0R
        Me.BunifuFlatButton2.IsTab = False
        Me.BunifuFlatButton2.Location = New System.Drawing.Point(659, 550)
        Me.BunifuFlatButton2.Margin = New System.Windows.Forms.Padding(5)
        Me.BunifuFlatButton2.Name = "BunifuFlatButton2"
        Me.BunifuFlatButton2.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton2.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BunifuFlatButton2.OnHoverTextColor = System.Drawing.Color.White
        Me.BunifuFlatButton2.selected = False
        Me.BunifuFlatButton2.Size = New System.Drawing.Size(511, 59)
        Me.BunifuFlatButton2.TabIndex = 12
        Me.BunifuFlatButton2.Text = "اضافة مستخدم جديد"
        Me.BunifuFlatButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BunifuFlatButton2.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BunifuFlatButton2.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BTN_Edit_DELETE
        Me.BTN_Edit_DELETE.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_Edit_DELETE.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_Edit_DELETE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Edit_DELETE.BorderRadius = 0
        Me.BTN_Edit_DELETE.ButtonText = "تعديل / حذف طالب"
        Me.BTN_Edit_DELETE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Edit_DELETE.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_Edit_DELETE.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_Edit_DELETE.Iconimage = Nothing
        Me.BTN_Edit_DELETE.Iconimage_right = CType(resources.GetObject("BTN_Edit_DELETE.Iconimage_right"), System.Drawing.Image)
        Me.BTN_Edit_DELETE.Iconimage_right_Selected = Nothing
        Me.BTN_Edit_DELETE.Iconimage_Selected = Nothing
        Me.BTN_Edit_DELETE.IconMarginLeft = 0
        Me.BTN_Edit_DELETE.IconMarginRight = 0
        Me.BTN_Edit_DELETE.IconRightVisible = True
        Me.BTN_Edit_DELETE.IconRightZoom = 0R
        Me.BTN_Edit_DELETE.IconVisible = False
        Me.BTN_Edit_DELETE.IconZoom = 50.0R
        Me.BTN_Edit_DELETE.IsTab = False
        Me.BTN_Edit_DELETE.Location = New System.Drawing.Point(368, 433)
        Me.BTN_Edit_DELETE.Margin = New System.Windows.Forms.Padding(5)
        Me.BTN_Edit_DELETE.Name = "BTN_Edit_DELETE"
        Me.BTN_Edit_DELETE.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_Edit_DELETE.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BTN_Edit_DELETE.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_Edit_DELETE.selected = False
        Me.BTN_Edit_DELETE.Size = New System.Drawing.Size(511, 59)
        Me.BTN_Edit_DELETE.TabIndex = 6
        Me.BTN_Edit_DELETE.Text = "تعديل / حذف طالب"
        Me.BTN_Edit_DELETE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_Edit_DELETE.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BTN_Edit_DELETE.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BunifuFlatButton3
        Me.BunifuFlatButton3.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuFlatButton3.BorderRadius = 0
        Me.BunifuFlatButton3.ButtonText = "الاستعلامات"
        Me.BunifuFlatButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuFlatButton3.DisabledColor = System.Drawing.Color.Gray
        Me.BunifuFlatButton3.Iconcolor = System.Drawing.Color.Transparent
        Me.BunifuFlatButton3.Iconimage = Nothing
        Me.BunifuFlatButton3.Iconimage_right = CType(resources.GetObject("BunifuFlatButton3.Iconimage_right"), System.Drawing.Image)
        Me.BunifuFlatButton3.Iconimage_right_Selected = Nothing
        Me.BunifuFlatButton3.Iconimage_Selected = Nothing
        Me.BunifuFlatButton3.IconMarginLeft = 0
        Me.BunifuFlatButton3.IconMarginRight = 0
        Me.BunifuFlatButton3.IconRightVisible = True
        Me.BunifuFlatButton3.IconRightZoom = 0R
        Me.BunifuFlatButton3.IconVisible = False
        Me.BunifuFlatButton3.IconZoom = 50.0R
        Me.BunifuFlatButton3.IsTab = False
        Me.BunifuFlatButton3.Location = New System.Drawing.Point(368, 542)
        Me.BunifuFlatButton3.Margin = New System.Windows.Forms.Padding(5)
        Me.BunifuFlatButton3.Name = "BunifuFlatButton3"
        Me.BunifuFlatButton3.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton3.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BunifuFlatButton3.OnHoverTextColor = System.Drawing.Color.White
        Me.BunifuFlatButton3.selected = False
        Me.BunifuFlatButton3.Size = New System.Drawing.Size(511, 59)
        Me.BunifuFlatButton3.TabIndex = 5
        Me.BunifuFlatButton3.Text = "الاستعلامات"
        Me.BunifuFlatButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BunifuFlatButton3.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BunifuFlatButton3.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BTN_ADD_TRANSACTION
        Me.BTN_ADD_TRANSACTION.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_ADD_TRANSACTION.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_ADD_TRANSACTION.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_ADD_TRANSACTION.BorderRadius = 0
        Me.BTN_ADD_TRANSACTION.ButtonText = "اضافة عملية جديده"
        Me.BTN_ADD_TRANSACTION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_TRANSACTION.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_ADD_TRANSACTION.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_ADD_TRANSACTION.Iconimage = Nothing
        Me.BTN_ADD_TRANSACTION.Iconimage_right = CType(resources.GetObject("BTN_ADD_TRANSACTION.Iconimage_right"), System.Drawing.Image)
        Me.BTN_ADD_TRANSACTION.Iconimage_right_Selected = Nothing
        Me.BTN_ADD_TRANSACTION.Iconimage_Selected = Nothing
        Me.BTN_ADD_TRANSACTION.IconMarginLeft = 0
        Me.BTN_ADD_TRANSACTION.IconMarginRight = 0
        Me.BTN_ADD_TRANSACTION.IconRightVisible = True
        Me.BTN_ADD_TRANSACTION.IconRightZoom = 0R
        Me.BTN_ADD_TRANSACTION.IconVisible = False
        Me.BTN_ADD_TRANSACTION.IconZoom = 50.0R
        Me.BTN_ADD_TRANSACTION.IsTab = False
        Me.BTN_ADD_TRANSACTION.Location = New System.Drawing.Point(368, 325)
        Me.BTN_ADD_TRANSACTION.Margin = New System.Windows.Forms.Padding(5)
        Me.BTN_ADD_TRANSACTION.Name = "BTN_ADD_TRANSACTION"
        Me.BTN_ADD_TRANSACTION.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_ADD_TRANSACTION.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BTN_ADD_TRANSACTION.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_ADD_TRANSACTION.selected = False
        Me.BTN_ADD_TRANSACTION.Size = New System.Drawing.Size(511, 59)
        Me.BTN_ADD_TRANSACTION.TabIndex = 4
        Me.BTN_ADD_TRANSACTION.Text = "اضافة عملية جديده"
        Me.BTN_ADD_TRANSACTION.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_ADD_TRANSACTION.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BTN_ADD_TRANSACTION.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'PNL_MASROFAT
        Me.PNL_MASROFAT.Controls.Add(Me.Panel4)
        Me.PNL_MASROFAT.Controls.Add(Me.btnQueryMasrofat)
        Me.PNL_MASROFAT.Controls.Add(Me.BTN_ADD_MASROFAT)
        Me.PNL_MASROFAT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PNL_MASROFAT.Location = New System.Drawing.Point(0, 0)
        Me.PNL_MASROFAT.Margin = New System.Windows.Forms.Padding(4)
        Me.PNL_MASROFAT.Name = "PNL_MASROFAT"
        Me.PNL_MASROFAT.Size = New System.Drawing.Size(1582, 915)
        Me.PNL_MASROFAT.TabIndex = 17
        'Panel4
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(367, 145)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(509, 119)
        Me.Panel4.TabIndex = 8
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(95, 39)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(318, 59)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "مصروفات دراسية"
        'btnQueryMasrofat
        Me.btnQueryMasrofat.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btnQueryMasrofat.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btnQueryMasrofat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnQueryMasrofat.BorderRadius = 0
        Me.btnQueryMasrofat.ButtonText = "الاستعلامات"
        Me.btnQueryMasrofat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQueryMasrofat.DisabledColor = System.Drawing.Color.Gray
        Me.btnQueryMasrofat.Iconcolor = System.Drawing.Color.Transparent
        Me.btnQueryMasrofat.Iconimage = Nothing
        Me.btnQueryMasrofat.Iconimage_right = CType(resources.GetObject("btnQueryMasrofat.Iconimage_right"), System.Drawing.Image)
        Me.btnQueryMasrofat.Iconimage_right_Selected = Nothing
        Me.btnQueryMasrofat.Iconimage_Selected = Nothing
        Me.btnQueryMasrofat.IconMarginLeft = 0
        Me.btnQueryMasrofat.IconMarginRight = 0
        Me.btnQueryMasrofat.IconRightVisible = True
        Me.btnQueryMasrofat.IconRightZoom = 0R
        Me.btnQueryMasrofat.IconVisible = False
        Me.btnQueryMasrofat.IconZoom = 50.0R
        Me.btnQueryMasrofat.IsTab = False
        Me.btnQueryMasrofat.Location = New System.Drawing.Point(368, 433)
        Me.btnQueryMasrofat.Margin = New System.Windows.Forms.Padding(5)
        Me.btnQueryMasrofat.Name = "btnQueryMasrofat"
        Me.btnQueryMasrofat.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btnQueryMasrofat.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btnQueryMasrofat.OnHoverTextColor = System.Drawing.Color.White
        Me.btnQueryMasrofat.selected = False
        Me.btnQueryMasrofat.Size = New System.Drawing.Size(511, 59)
        Me.btnQueryMasrofat.TabIndex = 5
        Me.btnQueryMasrofat.Text = "الاستعلامات"
        Me.btnQueryMasrofat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnQueryMasrofat.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.btnQueryMasrofat.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BTN_ADD_MASROFAT
        Me.BTN_ADD_MASROFAT.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_ADD_MASROFAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_ADD_MASROFAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_ADD_MASROFAT.BorderRadius = 0
        Me.BTN_ADD_MASROFAT.ButtonText = "اضافة مصروفات"
        Me.BTN_ADD_MASROFAT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_MASROFAT.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_ADD_MASROFAT.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_ADD_MASROFAT.Iconimage = Nothing
        Me.BTN_ADD_MASROFAT.Iconimage_right = CType(resources.GetObject("BTN_ADD_MASROFAT.Iconimage_right"), System.Drawing.Image)
        Me.BTN_ADD_MASROFAT.Iconimage_right_Selected = Nothing
        Me.BTN_ADD_MASROFAT.Iconimage_Selected = Nothing
        Me.BTN_ADD_MASROFAT.IconMarginLeft = 0
        Me.BTN_ADD_MASROFAT.IconMarginRight = 0
        Me.BTN_ADD_MASROFAT.IconRightVisible = True
        Me.BTN_ADD_MASROFAT.IconRightZoom = 0R
        Me.BTN_ADD_MASROFAT.IconVisible = False
        Me.BTN_ADD_MASROFAT.IconZoom = 50.0R
        Me.BTN_ADD_MASROFAT.IsTab = False
        Me.BTN_ADD_MASROFAT.Location = New System.Drawing.Point(368, 320)
        Me.BTN_ADD_MASROFAT.Margin = New System.Windows.Forms.Padding(5)
        Me.BTN_ADD_MASROFAT.Name = "BTN_ADD_MASROFAT"
        Me.BTN_ADD_MASROFAT.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_ADD_MASROFAT.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BTN_ADD_MASROFAT.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_ADD_MASROFAT.selected = False
        Me.BTN_ADD_MASROFAT.Size = New System.Drawing.Size(511, 59)
        Me.BTN_ADD_MASROFAT.TabIndex = 4
        Me.BTN_ADD_MASROFAT.Text = "اضافة مصروفات"
        Me.BTN_ADD_MASROFAT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_ADD_MASROFAT.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BTN_ADD_MASROFAT.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'PNL_BIANAT_MALYAA
        Me.PNL_BIANAT_MALYAA.Controls.Add(Me.Panel5)
        Me.PNL_BIANAT_MALYAA.Controls.Add(Me.btnQueryMalyaat)
        Me.PNL_BIANAT_MALYAA.Controls.Add(Me.btn_add_bianat_malya)
        Me.PNL_BIANAT_MALYAA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PNL_BIANAT_MALYAA.Location = New System.Drawing.Point(0, 0)
        Me.PNL_BIANAT_MALYAA.Margin = New System.Windows.Forms.Padding(4)
        Me.PNL_BIANAT_MALYAA.Name = "PNL_BIANAT_MALYAA"
        Me.PNL_BIANAT_MALYAA.Size = New System.Drawing.Size(1582, 915)
        Me.PNL_BIANAT_MALYAA.TabIndex = 18
        'Panel5
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(367, 145)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(509, 119)
        Me.Panel5.TabIndex = 8
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(140, 39)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(217, 59)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "بيانات مالية"
        'btnQueryMalyaat
        Me.btnQueryMalyaat.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btnQueryMalyaat.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btnQueryMalyaat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnQueryMalyaat.BorderRadius = 0
        Me.btnQueryMalyaat.ButtonText = "الاستعلامات"
        Me.btnQueryMalyaat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQueryMalyaat.DisabledColor = System.Drawing.Color.Gray
        Me.btnQueryMalyaat.Iconcolor = System.Drawing.Color.Transparent
        Me.btnQueryMalyaat.Iconimage = Nothing
        Me.btnQueryMalyaat.Iconimage_right = CType(resources.GetObject("btnQueryMalyaat.Iconimage_right"), System.Drawing.Image)
        Me.btnQueryMalyaat.Iconimage_right_Selected = Nothing
        Me.btnQueryMalyaat.Iconimage_Selected = Nothing
        Me.btnQueryMalyaat.IconMarginLeft = 0
        Me.btnQueryMalyaat.IconMarginRight = 0
        Me.btnQueryMalyaat.IconRightVisible = True
        Me.btnQueryMalyaat.IconRightZoom = 0R
        Me.btnQueryMalyaat.IconVisible = False
        Me.btnQueryMalyaat.IconZoom = 50.0R
        Me.btnQueryMalyaat.IsTab = False
        Me.btnQueryMalyaat.Location = New System.Drawing.Point(368, 432)
        Me.btnQueryMalyaat.Margin = New System.Windows.Forms.Padding(5)
        Me.btnQueryMalyaat.Name = "btnQueryMalyaat"
        Me.btnQueryMalyaat.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btnQueryMalyaat.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btnQueryMalyaat.OnHoverTextColor = System.Drawing.Color.White
        Me.btnQueryMalyaat.selected = False
        Me.btnQueryMalyaat.Size = New System.Drawing.Size(511, 59)
        Me.btnQueryMalyaat.TabIndex = 5
        Me.btnQueryMalyaat.Text = "الاستعلامات"
        Me.btnQueryMalyaat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnQueryMalyaat.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.btnQueryMalyaat.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'btn_add_bianat_malya
        Me.btn_add_bianat_malya.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btn_add_bianat_malya.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btn_add_bianat_malya.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_add_bianat_malya.BorderRadius = 0
        Me.btn_add_bianat_malya.ButtonText = "اضافة بيانات مالية"
        Me.btn_add_bianat_malya.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_add_bianat_malya.DisabledColor = System.Drawing.Color.Gray
        Me.btn_add_bianat_malya.Iconcolor = System.Drawing.Color.Transparent
        Me.btn_add_bianat_malya.Iconimage = Nothing
        Me.btn_add_bianat_malya.Iconimage_right = CType(resources.GetObject("btn_add_bianat_malya.Iconimage_right"), System.Drawing.Image)
        Me.btn_add_bianat_malya.Iconimage_right_Selected = Nothing
        Me.btn_add_bianat_malya.Iconimage_Selected = Nothing
        Me.btn_add_bianat_malya.IconMarginLeft = 0
        Me.btn_add_bianat_malya.IconMarginRight = 0
        Me.btn_add_bianat_malya.IconRightVisible = True
        Me.btn_add_bianat_malya.IconRightZoom = 0R
        Me.btn_add_bianat_malya.IconVisible = False
        Me.btn_add_bianat_malya.IconZoom = 50.0R
        Me.btn_add_bianat_malya.IsTab = False
        Me.btn_add_bianat_malya.Location = New System.Drawing.Point(368, 318)
        Me.btn_add_bianat_malya.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_add_bianat_malya.Name = "btn_add_bianat_malya"
        Me.btn_add_bianat_malya.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btn_add_bianat_malya.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_add_bianat_malya.OnHoverTextColor = System.Drawing.Color.White
        Me.btn_add_bianat_malya.selected = False
        Me.btn_add_bianat_malya.Size = New System.Drawing.Size(511, 59)
        Me.btn_add_bianat_malya.TabIndex = 4
        Me.btn_add_bianat_malya.Text = "اضافة بيانات مالية"
        Me.btn_add_bianat_malya.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_add_bianat_malya.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.btn_add_bianat_malya.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'PNL_MASROFFAT_MALYAA
        Me.PNL_MASROFFAT_MALYAA.Controls.Add(Me.Panel7)
        Me.PNL_MASROFFAT_MALYAA.Controls.Add(Me.btn_query_masrofat_malyaa)
        Me.PNL_MASROFFAT_MALYAA.Controls.Add(Me.BunifuFlatButton6)
        Me.PNL_MASROFFAT_MALYAA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PNL_MASROFFAT_MALYAA.Location = New System.Drawing.Point(0, 0)
        Me.PNL_MASROFFAT_MALYAA.Margin = New System.Windows.Forms.Padding(4)
        Me.PNL_MASROFFAT_MALYAA.Name = "PNL_MASROFFAT_MALYAA"
        Me.PNL_MASROFFAT_MALYAA.Size = New System.Drawing.Size(1582, 915)
        Me.PNL_MASROFFAT_MALYAA.TabIndex = 19
        'Panel7
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Location = New System.Drawing.Point(367, 145)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(509, 119)
        Me.Panel7.TabIndex = 8
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(116, 38)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(283, 59)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "مصروفات مالية"
        'btn_query_masrofat_malyaa
        Me.btn_query_masrofat_malyaa.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btn_query_masrofat_malyaa.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btn_query_masrofat_malyaa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_query_masrofat_malyaa.BorderRadius = 0
        Me.btn_query_masrofat_malyaa.ButtonText = "الاستعلامات"
        Me.btn_query_masrofat_malyaa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_query_masrofat_malyaa.DisabledColor = System.Drawing.Color.Gray
        Me.btn_query_masrofat_malyaa.Iconcolor = System.Drawing.Color.Transparent
        Me.btn_query_masrofat_malyaa.Iconimage = Nothing
        Me.btn_query_masrofat_malyaa.Iconimage_right = CType(resources.GetObject("btn_query_masrofat_malyaa.Iconimage_right"), System.Drawing.Image)
        Me.btn_query_masrofat_malyaa.Iconimage_right_Selected = Nothing
        Me.btn_query_masrofat_malyaa.Iconimage_Selected = Nothing
        Me.btn_query_masrofat_malyaa.IconMarginLeft = 0
        Me.btn_query_masrofat_malyaa.IconMarginRight = 0
        Me.btn_query_masrofat_malyaa.IconRightVisible = True
        Me.btn_query_masrofat_malyaa.IconRightZoom = 0R
        Me.btn_query_masrofat_malyaa.IconVisible = False
        Me.btn_query_masrofat_malyaa.IconZoom = 50.0R
        Me.btn_query_masrofat_malyaa.IsTab = False
        Me.btn_query_masrofat_malyaa.Location = New System.Drawing.Point(368, 433)
        Me.btn_query_masrofat_malyaa.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_query_masrofat_malyaa.Name = "btn_query_masrofat_malyaa"
        Me.btn_query_masrofat_malyaa.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btn_query_masrofat_malyaa.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_query_masrofat_malyaa.OnHoverTextColor = System.Drawing.Color.White
        Me.btn_query_masrofat_malyaa.selected = False
        Me.btn_query_masrofat_malyaa.Size = New System.Drawing.Size(511, 59)
        Me.btn_query_masrofat_malyaa.TabIndex = 5
        Me.btn_query_masrofat_malyaa.Text = "الاستعلامات"
        Me.btn_query_masrofat_malyaa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_query_masrofat_malyaa.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.btn_query_masrofat_malyaa.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BunifuFlatButton6
        Me.BunifuFlatButton6.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuFlatButton6.BorderRadius = 0
        Me.BunifuFlatButton6.ButtonText = "اضافة مصروفات مالية"
        Me.BunifuFlatButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuFlatButton6.DisabledColor = System.Drawing.Color.Gray
        Me.BunifuFlatButton6.Iconcolor = System.Drawing.Color.Transparent
        Me.BunifuFlatButton6.Iconimage = Nothing
        Me.BunifuFlatButton6.Iconimage_right = CType(resources.GetObject("BunifuFlatButton6.Iconimage_right"), System.Drawing.Image)
        Me.BunifuFlatButton6.Iconimage_right_Selected = Nothing
        Me.BunifuFlatButton6.Iconimage_Selected = Nothing
        Me.BunifuFlatButton6.IconMarginLeft = 0
        Me.BunifuFlatButton6.IconMarginRight = 0
        Me.BunifuFlatButton6.IconRightVisible = True
        Me.BunifuFlatButton6.IconRightZoom = 0R
        Me.BunifuFlatButton6.IconVisible = False
        Me.BunifuFlatButton6.IconZoom = 50.0R
        Me.BunifuFlatButton6.IsTab = False
        Me.BunifuFlatButton6.Location = New System.Drawing.Point(368, 320)
        Me.BunifuFlatButton6.Margin = New System.Windows.Forms.Padding(5)
        Me.BunifuFlatButton6.Name = "BunifuFlatButton6"
        Me.BunifuFlatButton6.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton6.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BunifuFlatButton6.OnHoverTextColor = System.Drawing.Color.White
        Me.BunifuFlatButton6.selected = False
        Me.BunifuFlatButton6.Size = New System.Drawing.Size(511, 59)
        Me.BunifuFlatButton6.TabIndex = 4
        Me.BunifuFlatButton6.Text = "اضافة مصروفات مالية"
        Me.BunifuFlatButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BunifuFlatButton6.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BunifuFlatButton6.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BunifuFlatButton1
        Me.BunifuFlatButton1.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuFlatButton1.BorderRadius = 0
        Me.BunifuFlatButton1.ButtonText = "تصدير واستيراد البيانات"
        Me.BunifuFlatButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuFlatButton1.DisabledColor = System.Drawing.Color.Gray
        Me.BunifuFlatButton1.Iconcolor = System.Drawing.Color.Transparent
        Me.BunifuFlatButton1.Iconimage = Nothing
        Me.BunifuFlatButton1.Iconimage_right = CType(resources.GetObject("BunifuFlatButton1.Iconimage_right"), System.Drawing.Image)
        Me.BunifuFlatButton1.Iconimage_right_Selected = Nothing
        Me.BunifuFlatButton1.Iconimage_Selected = Nothing
        Me.BunifuFlatButton1.IconMarginLeft = 0
        Me.BunifuFlatButton1.IconMarginRight = 0
        Me.BunifuFlatButton1.IconRightVisible = True
        Me.BunifuFlatButton1.IconRightZoom = 0R
        Me.BunifuFlatButton1.IconVisible = False
        Me.BunifuFlatButton1.IconZoom = 50.0R
        Me.BunifuFlatButton1.IsTab = False
        Me.BunifuFlatButton1.Location = New System.Drawing.Point(81, 314)
        Me.BunifuFlatButton1.Margin = New System.Windows.Forms.Padding(5)
        Me.BunifuFlatButton1.Name = "BunifuFlatButton1"
        Me.BunifuFlatButton1.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BunifuFlatButton1.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BunifuFlatButton1.OnHoverTextColor = System.Drawing.Color.White
        Me.BunifuFlatButton1.selected = False
        Me.BunifuFlatButton1.Size = New System.Drawing.Size(511, 59)
        Me.BunifuFlatButton1.TabIndex = 11
        Me.BunifuFlatButton1.Text = "تصدير واستيراد البيانات"
        Me.BunifuFlatButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BunifuFlatButton1.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BunifuFlatButton1.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'Panel3
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(368, 145)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(509, 119)
        Me.Panel3.TabIndex = 8
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(164, 36)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 59)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "الاعدادات"
        'PNL_HOME
        Me.PNL_HOME.Controls.Add(Me.Panel6)
        Me.PNL_HOME.Controls.Add(Me.BTN_Edit_DELETE)
        Me.PNL_HOME.Controls.Add(Me.BunifuFlatButton3)
        Me.PNL_HOME.Controls.Add(Me.BTN_ADD_TRANSACTION)
        Me.PNL_HOME.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PNL_HOME.Location = New System.Drawing.Point(0, 0)
        Me.PNL_HOME.Margin = New System.Windows.Forms.Padding(4)
        Me.PNL_HOME.Name = "PNL_HOME"
        Me.PNL_HOME.Size = New System.Drawing.Size(1582, 915)
        Me.PNL_HOME.TabIndex = 16
        'BunifuDragControl1
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.Header
        Me.BunifuDragControl1.Vertical = True
        'Header
        Me.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Header.Controls.Add(Me.LAB_USER)
        Me.Header.Controls.Add(Me.Label3)
        Me.Header.Controls.Add(Me.LAB_APP_NAME)
        Me.Header.Controls.Add(Me.BunifuImageButton2)
        Me.Header.Dock = System.Windows.Forms.DockStyle.Top
        Me.Header.Location = New System.Drawing.Point(0, 0)
        Me.Header.Margin = New System.Windows.Forms.Padding(4)
        Me.Header.Name = "Header"
        Me.Header.Size = New System.Drawing.Size(1582, 49)
        Me.Header.TabIndex = 13
        'LAB_USER
        Me.LAB_USER.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_USER.ForeColor = System.Drawing.Color.White
        Me.LAB_USER.Location = New System.Drawing.Point(1009, 17)
        Me.LAB_USER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_USER.Name = "LAB_USER"
        Me.LAB_USER.Size = New System.Drawing.Size(448, 22)
        Me.LAB_USER.TabIndex = 7
        Me.LAB_USER.Text = "استاذ / سامي عادل يوسف"
        Me.LAB_USER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(1465, 18)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(110, 19)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "المستخدم الحالى :"
        'LAB_APP_NAME
        Me.LAB_APP_NAME.AutoSize = True
        Me.LAB_APP_NAME.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_APP_NAME.ForeColor = System.Drawing.Color.White
        Me.LAB_APP_NAME.Location = New System.Drawing.Point(600, 14)
        Me.LAB_APP_NAME.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_APP_NAME.Name = "LAB_APP_NAME"
        Me.LAB_APP_NAME.Size = New System.Drawing.Size(133, 27)
        Me.LAB_APP_NAME.TabIndex = 5
        Me.LAB_APP_NAME.Text = "APP NAME"
        'BunifuImageButton2
        Me.BunifuImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton2.Image = CType(resources.GetObject("BunifuImageButton2.Image"), System.Drawing.Image)
        Me.BunifuImageButton2.ImageActive = Nothing
        Me.BunifuImageButton2.Location = New System.Drawing.Point(13, 12)
        Me.BunifuImageButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.BunifuImageButton2.Name = "BunifuImageButton2"
        Me.BunifuImageButton2.Size = New System.Drawing.Size(23, 27)
        Me.BunifuImageButton2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BunifuImageButton2.TabIndex = 4
        Me.BunifuImageButton2.TabStop = False
        Me.BunifuImageButton2.Zoom = 10
        'BunifuElipse1
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        'Panel1
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.BTN_MASROFAT_MALYAA)
        Me.Panel1.Controls.Add(Me.BTN_BIANAT_MALYA)
        Me.Panel1.Controls.Add(Me.BTN_MASROFAT_DRASYA)
        Me.Panel1.Controls.Add(Me.IMG_X)
        Me.Panel1.Controls.Add(Me.BTN_CLOSE)
        Me.Panel1.Controls.Add(Me.MENU_FILE)
        Me.Panel1.Controls.Add(Me.BTN_HOME)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(1225, 49)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(375, 874)
        Me.Panel1.TabIndex = 14
        'BTN_MASROFAT_MALYAA
        Me.BTN_MASROFAT_MALYAA.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_MASROFAT_MALYAA.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_MASROFAT_MALYAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_MASROFAT_MALYAA.BorderRadius = 0
        Me.BTN_MASROFAT_MALYAA.ButtonText = "مصروفات مالية"
        Me.BTN_MASROFAT_MALYAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_MASROFAT_MALYAA.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_MASROFAT_MALYAA.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_MASROFAT_MALYAA.Iconimage = Nothing
        Me.BTN_MASROFAT_MALYAA.Iconimage_right = CType(resources.GetObject("BTN_MASROFAT_MALYAA.Iconimage_right"), System.Drawing.Image)
        Me.BTN_MASROFAT_MALYAA.Iconimage_right_Selected = Nothing
        Me.BTN_MASROFAT_MALYAA.Iconimage_Selected = Nothing
        Me.BTN_MASROFAT_MALYAA.IconMarginLeft = 0
        Me.BTN_MASROFAT_MALYAA.IconMarginRight = 0
        Me.BTN_MASROFAT_MALYAA.IconRightVisible = True
        Me.BTN_MASROFAT_MALYAA.IconRightZoom = 0R
        Me.BTN_MASROFAT_MALYAA.IconVisible = False
        Me.BTN_MASROFAT_MALYAA.IconZoom = 50.0R
        Me.BTN_MASROFAT_MALYAA.IsTab = False
        Me.BTN_MASROFAT_MALYAA.Location = New System.Drawing.Point(1, 489)
        Me.BTN_MASROFAT_MALYAA.Margin = New System.Windows.Forms.Padding(5)
        Me.BTN_MASROFAT_MALYAA.Name = "BTN_MASROFAT_MALYAA"
        Me.BTN_MASROFAT_MALYAA.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_MASROFAT_MALYAA.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BTN_MASROFAT_MALYAA.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_MASROFAT_MALYAA.selected = False
        Me.BTN_MASROFAT_MALYAA.Size = New System.Drawing.Size(361, 59)
        Me.BTN_MASROFAT_MALYAA.TabIndex = 12
        Me.BTN_MASROFAT_MALYAA.Text = "مصروفات مالية"
        Me.BTN_MASROFAT_MALYAA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_MASROFAT_MALYAA.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BTN_MASROFAT_MALYAA.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BTN_BIANAT_MALYA
        Me.BTN_BIANAT_MALYA.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_BIANAT_MALYA.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_BIANAT_MALYA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_BIANAT_MALYA.BorderRadius = 0
        Me.BTN_BIANAT_MALYA.ButtonText = "بيانات مالية"
        Me.BTN_BIANAT_MALYA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_BIANAT_MALYA.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_BIANAT_MALYA.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_BIANAT_MALYA.Iconimage = Nothing
        Me.BTN_BIANAT_MALYA.Iconimage_right = CType(resources.GetObject("BTN_BIANAT_MALYA.Iconimage_right"), System.Drawing.Image)
        Me.BTN_BIANAT_MALYA.Iconimage_right_Selected = Nothing
        Me.BTN_BIANAT_MALYA.Iconimage_Selected = Nothing
        Me.BTN_BIANAT_MALYA.IconMarginLeft = 0
        Me.BTN_BIANAT_MALYA.IconMarginRight = 0
        Me.BTN_BIANAT_MALYA.IconRightVisible = True
        Me.BTN_BIANAT_MALYA.IconRightZoom = 0R
        Me.BTN_BIANAT_MALYA.IconVisible = False
        Me.BTN_BIANAT_MALYA.IconZoom = 50.0R
        Me.BTN_BIANAT_MALYA.IsTab = False
        Me.BTN_BIANAT_MALYA.Location = New System.Drawing.Point(0, 407)
        Me.BTN_BIANAT_MALYA.Margin = New System.Windows.Forms.Padding(5)
        Me.BTN_BIANAT_MALYA.Name = "BTN_BIANAT_MALYA"
        Me.BTN_BIANAT_MALYA.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_BIANAT_MALYA.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BTN_BIANAT_MALYA.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_BIANAT_MALYA.selected = False
        Me.BTN_BIANAT_MALYA.Size = New System.Drawing.Size(361, 59)
        Me.BTN_BIANAT_MALYA.TabIndex = 11
        Me.BTN_BIANAT_MALYA.Text = "بيانات مالية"
        Me.BTN_BIANAT_MALYA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_BIANAT_MALYA.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BTN_BIANAT_MALYA.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BTN_MASROFAT_DRASYA
        Me.BTN_MASROFAT_DRASYA.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_MASROFAT_DRASYA.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_MASROFAT_DRASYA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_MASROFAT_DRASYA.BorderRadius = 0
        Me.BTN_MASROFAT_DRASYA.ButtonText = "مصروفات دراسية"
        Me.BTN_MASROFAT_DRASYA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_MASROFAT_DRASYA.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_MASROFAT_DRASYA.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_MASROFAT_DRASYA.Iconimage = Nothing
        Me.BTN_MASROFAT_DRASYA.Iconimage_right = CType(resources.GetObject("BTN_MASROFAT_DRASYA.Iconimage_right"), System.Drawing.Image)
        Me.BTN_MASROFAT_DRASYA.Iconimage_right_Selected = Nothing
        Me.BTN_MASROFAT_DRASYA.Iconimage_Selected = Nothing
        Me.BTN_MASROFAT_DRASYA.IconMarginLeft = 0
        Me.BTN_MASROFAT_DRASYA.IconMarginRight = 0
        Me.BTN_MASROFAT_DRASYA.IconRightVisible = True
        Me.BTN_MASROFAT_DRASYA.IconRightZoom = 0R
        Me.BTN_MASROFAT_DRASYA.IconVisible = False
        Me.BTN_MASROFAT_DRASYA.IconZoom = 50.0R
        Me.BTN_MASROFAT_DRASYA.IsTab = False
        Me.BTN_MASROFAT_DRASYA.Location = New System.Drawing.Point(0, 324)
        Me.BTN_MASROFAT_DRASYA.Margin = New System.Windows.Forms.Padding(5)
        Me.BTN_MASROFAT_DRASYA.Name = "BTN_MASROFAT_DRASYA"
        Me.BTN_MASROFAT_DRASYA.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_MASROFAT_DRASYA.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BTN_MASROFAT_DRASYA.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_MASROFAT_DRASYA.selected = False
        Me.BTN_MASROFAT_DRASYA.Size = New System.Drawing.Size(361, 59)
        Me.BTN_MASROFAT_DRASYA.TabIndex = 10
        Me.BTN_MASROFAT_DRASYA.Text = "مصروفات دراسية"
        Me.BTN_MASROFAT_DRASYA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_MASROFAT_DRASYA.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BTN_MASROFAT_DRASYA.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'IMG_X
        Me.IMG_X.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.IMG_X.Image = CType(resources.GetObject("IMG_X.Image"), System.Drawing.Image)
        Me.IMG_X.ImageActive = Nothing
        Me.IMG_X.Location = New System.Drawing.Point(319, 822)
        Me.IMG_X.Margin = New System.Windows.Forms.Padding(4)
        Me.IMG_X.Name = "IMG_X"
        Me.IMG_X.Size = New System.Drawing.Size(27, 37)
        Me.IMG_X.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IMG_X.TabIndex = 8
        Me.IMG_X.TabStop = False
        Me.IMG_X.Zoom = 10
        'BTN_CLOSE
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_CLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CLOSE.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_CLOSE.ForeColor = System.Drawing.Color.White
        Me.BTN_CLOSE.Location = New System.Drawing.Point(0, 810)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(360, 63)
        Me.BTN_CLOSE.TabIndex = 9
        Me.BTN_CLOSE.Text = "تسجيل خروج"
        Me.BTN_CLOSE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'MENU_FILE
        Me.MENU_FILE.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.MENU_FILE.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.MENU_FILE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MENU_FILE.BorderRadius = 0
        Me.MENU_FILE.ButtonText = "الاعدادات"
        Me.MENU_FILE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MENU_FILE.DisabledColor = System.Drawing.Color.Gray
        Me.MENU_FILE.Iconcolor = System.Drawing.Color.Transparent
        Me.MENU_FILE.Iconimage = Nothing
        Me.MENU_FILE.Iconimage_right = CType(resources.GetObject("MENU_FILE.Iconimage_right"), System.Drawing.Image)
        Me.MENU_FILE.Iconimage_right_Selected = Nothing
        Me.MENU_FILE.Iconimage_Selected = Nothing
        Me.MENU_FILE.IconMarginLeft = 0
        Me.MENU_FILE.IconMarginRight = 0
        Me.MENU_FILE.IconRightVisible = True
        Me.MENU_FILE.IconRightZoom = 0R
        Me.MENU_FILE.IconVisible = False
        Me.MENU_FILE.IconZoom = 50.0R
        Me.MENU_FILE.IsTab = False
        Me.MENU_FILE.Location = New System.Drawing.Point(0, 740)
        Me.MENU_FILE.Margin = New System.Windows.Forms.Padding(5)
        Me.MENU_FILE.Name = "MENU_FILE"
        Me.MENU_FILE.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.MENU_FILE.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MENU_FILE.OnHoverTextColor = System.Drawing.Color.White
        Me.MENU_FILE.selected = False
        Me.MENU_FILE.Size = New System.Drawing.Size(361, 59)
        Me.MENU_FILE.TabIndex = 4
        Me.MENU_FILE.Text = "الاعدادات"
        Me.MENU_FILE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MENU_FILE.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.MENU_FILE.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'BTN_HOME
        Me.BTN_HOME.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_HOME.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_HOME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_HOME.BorderRadius = 7
        Me.BTN_HOME.ButtonText = "الصفحة الرئيسية"
        Me.BTN_HOME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_HOME.DisabledColor = System.Drawing.SystemColors.GrayText
        Me.BTN_HOME.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_HOME.Iconimage = Nothing
        Me.BTN_HOME.Iconimage_right = CType(resources.GetObject("BTN_HOME.Iconimage_right"), System.Drawing.Image)
        Me.BTN_HOME.Iconimage_right_Selected = Nothing
        Me.BTN_HOME.Iconimage_Selected = Nothing
        Me.BTN_HOME.IconMarginLeft = 0
        Me.BTN_HOME.IconMarginRight = 0
        Me.BTN_HOME.IconRightVisible = True
        Me.BTN_HOME.IconRightZoom = 0R
        Me.BTN_HOME.IconVisible = False
        Me.BTN_HOME.IconZoom = 50.0R
        Me.BTN_HOME.IsTab = False
        Me.BTN_HOME.Location = New System.Drawing.Point(-57, 241)
        Me.BTN_HOME.Margin = New System.Windows.Forms.Padding(5)
        Me.BTN_HOME.Name = "BTN_HOME"
        Me.BTN_HOME.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_HOME.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.BTN_HOME.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_HOME.selected = False
        Me.BTN_HOME.Size = New System.Drawing.Size(361, 59)
        Me.BTN_HOME.TabIndex = 3
        Me.BTN_HOME.Text = "الصفحة الرئيسية"
        Me.BTN_HOME.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_HOME.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.BTN_HOME.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(96, 41)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(181, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        'PNL_SETTINGS
        Me.PNL_SETTINGS.Controls.Add(Me.BunifuFlatButton4)
        Me.PNL_SETTINGS.Controls.Add(Me.BunifuFlatButton2)
        Me.PNL_SETTINGS.Controls.Add(Me.BunifuFlatButton1)
        Me.PNL_SETTINGS.Controls.Add(Me.Panel3)
        Me.PNL_SETTINGS.Controls.Add(Me.MENU_ADD_MAR7ALA)
        Me.PNL_SETTINGS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PNL_SETTINGS.Location = New System.Drawing.Point(0, 0)
        Me.PNL_SETTINGS.Margin = New System.Windows.Forms.Padding(4)
        Me.PNL_SETTINGS.Name = "PNL_SETTINGS"
        Me.PNL_SETTINGS.Size = New System.Drawing.Size(1582, 915)
        Me.PNL_SETTINGS.TabIndex = 15
        'MENU_ADD_MAR7ALA
        Me.MENU_ADD_MAR7ALA.Activecolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.MENU_ADD_MAR7ALA.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.MENU_ADD_MAR7ALA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MENU_ADD_MAR7ALA.BorderRadius = 0
        Me.MENU_ADD_MAR7ALA.ButtonText = "مراحل تعليمية"
        Me.MENU_ADD_MAR7ALA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MENU_ADD_MAR7ALA.DisabledColor = System.Drawing.Color.Gray
        Me.MENU_ADD_MAR7ALA.Iconcolor = System.Drawing.Color.Transparent
        Me.MENU_ADD_MAR7ALA.Iconimage = Nothing
        Me.MENU_ADD_MAR7ALA.Iconimage_right = CType(resources.GetObject("MENU_ADD_MAR7ALA.Iconimage_right"), System.Drawing.Image)
        Me.MENU_ADD_MAR7ALA.Iconimage_right_Selected = Nothing
        Me.MENU_ADD_MAR7ALA.Iconimage_Selected = Nothing
        Me.MENU_ADD_MAR7ALA.IconMarginLeft = 0
        Me.MENU_ADD_MAR7ALA.IconMarginRight = 0
        Me.MENU_ADD_MAR7ALA.IconRightVisible = True
        Me.MENU_ADD_MAR7ALA.IconRightZoom = 0R
        Me.MENU_ADD_MAR7ALA.IconVisible = False
        Me.MENU_ADD_MAR7ALA.IconZoom = 50.0R
        Me.MENU_ADD_MAR7ALA.IsTab = False
        Me.MENU_ADD_MAR7ALA.Location = New System.Drawing.Point(659, 314)
        Me.MENU_ADD_MAR7ALA.Margin = New System.Windows.Forms.Padding(5)
        Me.MENU_ADD_MAR7ALA.Name = "MENU_ADD_MAR7ALA"
        Me.MENU_ADD_MAR7ALA.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.MENU_ADD_MAR7ALA.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MENU_ADD_MAR7ALA.OnHoverTextColor = System.Drawing.Color.White
        Me.MENU_ADD_MAR7ALA.selected = False
        Me.MENU_ADD_MAR7ALA.Size = New System.Drawing.Size(511, 59)
        Me.MENU_ADD_MAR7ALA.TabIndex = 4
        Me.MENU_ADD_MAR7ALA.Text = "مراحل تعليمية"
        Me.MENU_ADD_MAR7ALA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MENU_ADD_MAR7ALA.Textcolor = System.Drawing.Color.WhiteSmoke
        Me.MENU_ADD_MAR7ALA.TextFont = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        'frmHome
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1582, 915)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Header)
        Me.Controls.Add(Me.PNL_SETTINGS)
        Me.Controls.Add(Me.PNL_MASROFAT)
        Me.Controls.Add(Me.PNL_BIANAT_MALYAA)
        Me.Controls.Add(Me.PNL_MASROFFAT_MALYAA)
        Me.Controls.Add(Me.PNL_HOME)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmHome"
        Me.Text = "frmHome"
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.PNL_MASROFAT.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PNL_BIANAT_MALYAA.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.PNL_MASROFFAT_MALYAA.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PNL_HOME.ResumeLayout(False)
        Me.Header.ResumeLayout(False)
        Me.Header.PerformLayout()
        CType(Me.BunifuImageButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.IMG_X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_SETTINGS.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents BunifuFlatButton4 As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuFlatButton2 As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BTN_Edit_DELETE As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuFlatButton3 As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BTN_ADD_TRANSACTION As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents PNL_MASROFAT As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents btnQueryMasrofat As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BTN_ADD_MASROFAT As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents PNL_BIANAT_MALYAA As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents btnQueryMalyaat As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btn_add_bianat_malya As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents PNL_MASROFFAT_MALYAA As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents btn_query_masrofat_malyaa As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuFlatButton6 As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuFlatButton1 As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents PNL_HOME As Panel
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents Header As Panel
    Friend WithEvents LAB_USER As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LAB_APP_NAME As Label
    Friend WithEvents BunifuImageButton2 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BTN_MASROFAT_MALYAA As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BTN_BIANAT_MALYA As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BTN_MASROFAT_DRASYA As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents IMG_X As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BTN_CLOSE As Label
    Friend WithEvents MENU_FILE As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BTN_HOME As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PNL_SETTINGS As Panel
    Friend WithEvents MENU_ADD_MAR7ALA As Bunifu.Framework.UI.BunifuFlatButton
End Class
