' Handles the logo, printer, group and barcode-label settings for the configuration form. The logo
' picker copies the chosen image into a new bitmap and stores its path in selectedLogoPath. The
' printer combos are filled from the installed printers, and the group combo is bound to tuples
' from WhatsAppManager. LoadSettingBarCode must run first: it fills _tmpl and the controls while
' _isReady is False. After that, AnyChanged copies every control back into the shared _tmpl on
' each edit and calls RenderPreview, which draws _sample with the same LabelPrinting routine used
' for real printing.
Imports System.Drawing.Printing

Partial Public Class frmConfigurationApp
    Inherits System.Windows.Forms.Form

    Private Sub ToggleSwitchDenominationsVisible_CheckedChanged(sender As Object, e As EventArgs)
        ' The value switch follows the visibility switch and can only be edited while visibility
        ' is on.
        ToggleSwitchDenominationsValue.Checked = ToggleSwitchDenominationsVisible.Checked
        ToggleSwitchDenominationsValue.Enabled = ToggleSwitchDenominationsVisible.Checked
    End Sub
    Private Sub BTN_SELECT_LOGO_Click(sender As Object, e As EventArgs) Handles BTN_SELECT_LOGO.Click
        Using openFileDialog As New OpenFileDialog()
            openFileDialog.Title = "اختر شعار النظام"
            openFileDialog.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp"
            If openFileDialog.ShowDialog() = DialogResult.OK Then
                Dim oldLogo As Image = PIC_LOGO.Image
                ' Image.FromFile keeps the file locked until the image is disposed, so the image
                ' is copied into a new Bitmap and the original is released at once.
                Using img As Image = Image.FromFile(openFileDialog.FileName)
                    PIC_LOGO.Image = New Bitmap(img)
                End Using
                ' The previous logo is disposed only after the new one is assigned, so the
                ' PictureBox never shows a disposed image.
                If oldLogo IsNot Nothing Then oldLogo.Dispose()
                selectedLogoPath = openFileDialog.FileName
            End If
        End Using
    End Sub
    Private Sub LoadPrinters()
        ' Clearing first stops repeated calls from adding the same printer twice.
        Combo_PrinterA4.Items.Clear()
        Combo_PrinterReceipt.Items.Clear()

        For Each p As Object In PrinterSettings.InstalledPrinters
            Combo_PrinterA4.Items.Add(p)
            Combo_PrinterReceipt.Items.Add(p)
        Next
    End Sub
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub
    Private Sub LoadGroupsToCombo()
        Dim groups As List(Of Tuple(Of String, String)) = WhatsAppManager.GetAllGroups()


        ' If no groups come back, a message is shown and the combo keeps whatever it had before.
        If groups Is Nothing OrElse groups.Count = 0 Then
            MessageBox.Show("لم يتم العثور على أي جروبات.")
            Exit Sub
        End If

        ' Each tuple holds the id in Item1 and the display text in Item2, so both members are set
        ' before binding.
        COMBO_GROUPS.DisplayMember = "Item2"
        COMBO_GROUPS.ValueMember = "Item1"
        COMBO_GROUPS.DataSource = groups

    End Sub

    Private Sub BTN_LOAD_GROUPS_Click(sender As Object, e As EventArgs) Handles BTN_LOAD_GROUPS.Click
        LoadGroupsToCombo()
    End Sub

    Private Sub COMBO_GROUPS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_GROUPS.SelectedIndexChanged


        If COMBO_GROUPS.SelectedItem Is Nothing Then Exit Sub

        ' The combo is bound to the tuple list, so SelectedItem is the tuple itself.
        Dim selected = CType(COMBO_GROUPS.SelectedItem, Tuple(Of String, String))

        TXT_GROUP_ID.Text = selected.Item1
    End Sub
    Private Sub LoadSettingBarCode()
        ' تحميل الإعدادات ثم التارجت
        _isReady = False
        Me.SuspendLayout()
        _settings = SettingsService.LoadSettings()
        If _settings Is Nothing Then _settings = New SettingsModel()
        If _settings.DefaultTemplate Is Nothing Then _settings.DefaultTemplate = New LabelTemplate()
        _tmpl = _settings.DefaultTemplate

        ' عينة معاينة
        _sample = New LabelItem With {
            .Barcode = "123456789012",
            .ProductName = "منتج تجريبي",
            .Price = 50D,
            .Currency = "ج.م"
        }

        ' These entries must spell the BcKind member names, because AnyChanged parses the selected
        ' text back with Enum.Parse.
        cmbKind.BeginUpdate() : cmbKind.Items.Clear() : cmbKind.Items.AddRange(New Object() {"Code128", "Ean13", "QrCode"}) : cmbKind.EndUpdate()

        Combo_PrinterBarCode.BeginUpdate() : Combo_PrinterBarCode.Items.Clear()
        For Each p As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Combo_PrinterBarCode.Items.Add(p)
        Next
        Combo_PrinterBarCode.EndUpdate()

        cmbPricePos.BeginUpdate() : cmbPricePos.Items.Clear() : cmbPricePos.Items.AddRange([Enum].GetNames(GetType(PricePos))) : cmbPricePos.EndUpdate()

        ' ===== حدود الحقول =====
        numW.Minimum = 10 : numH.Minimum = 10
        numMargin.Minimum = 0 : numSpace.Minimum = 0
        numBC_H.Minimum = 4
        numBC_Wpct.Minimum = 60 : numBC_Wpct.Maximum = 100
        numStorePt.Minimum = 5 : numNamePt.Minimum = 5 : numCodePt.Minimum = 5 : numPricePt.Minimum = 5

        ' ===== قيم افتراضية للمكونات =====
        numW.Value = 38D : numH.Value = 25D : numMargin.Value = 2D
        numBC_H.Value = 10D : numBC_Wpct.Value = 90D
        numSpace.Value = 1
        numStorePt.Value = 7 : numNamePt.Value = 7 : numCodePt.Value = 7 : numPricePt.Value = 8

        TXT_SYSTEM_NAME.Text = _tmpl.StoreName
        TXT_PHONE.Text = _tmpl.StorePhone

        chkStoreName.Checked = _tmpl.ShowStoreName
        chkPhone.Checked = _tmpl.ShowStorePhone
        chkName.Checked = _tmpl.ShowName
        chkPrice.Checked = _tmpl.ShowPrice
        chkCode.Checked = _tmpl.ShowCodeText

        numW.Value = CDec(_tmpl.WidthMm)
        numH.Value = CDec(_tmpl.HeightMm)
        numMargin.Value = CDec(_tmpl.MarginMm)
        numBC_H.Value = CDec(_tmpl.BarcodeHeightMm)
        ' The template stores the width as a fraction; for example, 0.9 is shown as 90 percent.
        numBC_Wpct.Value = CDec(_tmpl.BarcodeWidthPercent * 100.0F)
        numSpace.Value = CDec(_tmpl.SpacingMm)

        numStorePt.Value = CDec(_tmpl.StorePt)
        numNamePt.Value = CDec(_tmpl.NamePt)
        numCodePt.Value = CDec(_tmpl.CodePt)
        numPricePt.Value = CDec(_tmpl.PricePt)

        ' The selection is matched by enum name, the same text that AnyChanged parses.
        cmbKind.SelectedItem = _tmpl.Kind.ToString()
        cmbPricePos.SelectedItem = _tmpl.PricePosition.ToString()

        ' طابعة باركود: اختَر المحفوظة لو موجودة، وإلا الأولى
        If Not String.IsNullOrEmpty(_settings.DefaultPrinterName) AndAlso Combo_PrinterBarCode.Items.Contains(_settings.DefaultPrinterName) Then
            Combo_PrinterBarCode.SelectedItem = _settings.DefaultPrinterName
        ElseIf Combo_PrinterBarCode.Items.Count > 0 Then
            Combo_PrinterBarCode.SelectedIndex = 0
        End If

        Me.ResumeLayout()
        ' From here on, every control event updates _tmpl and redraws the preview.
        _isReady = True
    End Sub
    Private Sub AnyChanged(sender As Object, e As EventArgs) Handles TXT_SYSTEM_NAME.TextChanged, TXT_PHONE.TextChanged,
            chkStoreName.CheckedChanged, chkPhone.CheckedChanged, chkName.CheckedChanged, chkPrice.CheckedChanged, chkCode.CheckedChanged,
            cmbKind.SelectedIndexChanged, cmbPricePos.SelectedIndexChanged,
            numPricePt.ValueChanged, numCodePt.ValueChanged, numNamePt.ValueChanged, numStorePt.ValueChanged, numSpace.ValueChanged,
            numBC_Wpct.ValueChanged, numBC_H.ValueChanged, numMargin.ValueChanged, numH.ValueChanged, numW.ValueChanged
        ' Events raised while LoadSettingBarCode fills the controls, or before any template
        ' exists, are ignored.
        If Not _isReady OrElse _tmpl Is Nothing Then Exit Sub
        ' Every field is copied on each event, whichever control fired, so _tmpl always mirrors
        ' the whole form.
        _tmpl.StoreName = TXT_SYSTEM_NAME.Text
        _tmpl.StorePhone = TXT_PHONE.Text
        _tmpl.ShowStoreName = chkStoreName.Checked
        _tmpl.ShowStorePhone = chkPhone.Checked
        _tmpl.ShowName = chkName.Checked
        _tmpl.ShowPrice = chkPrice.Checked
        _tmpl.ShowCodeText = chkCode.Checked

        _tmpl.WidthMm = CSng(numW.Value)
        _tmpl.HeightMm = CSng(numH.Value)
        _tmpl.MarginMm = CSng(numMargin.Value)
        _tmpl.BarcodeHeightMm = CSng(numBC_H.Value)
        ' This converts percent back to a fraction; for example, 90 gives 0.9.
        _tmpl.BarcodeWidthPercent = CSng(numBC_Wpct.Value) / 100.0F
        _tmpl.SpacingMm = CSng(numSpace.Value)

        _tmpl.StorePt = CSng(numStorePt.Value)
        _tmpl.NamePt = CSng(numNamePt.Value)
        _tmpl.CodePt = CSng(numCodePt.Value)
        _tmpl.PricePt = CSng(numPricePt.Value)

        If cmbKind.SelectedItem IsNot Nothing Then
            _tmpl.Kind = CType([Enum].Parse(GetType(BcKind), cmbKind.SelectedItem.ToString()), BcKind)
        End If
        If cmbPricePos.SelectedItem IsNot Nothing Then
            _tmpl.PricePosition = CType([Enum].Parse(GetType(PricePos), cmbPricePos.SelectedItem.ToString()), PricePos)
        End If

        RenderPreview()
    End Sub
    Private Sub RenderPreview()
        Dim dpi As Integer = 203 ' مطابق للطابعة
        ' Millimetres are converted to pixels at the printer's dpi. For example, 38 mm / 25.4 *
        ' 203 ≈ 303.7, which rounds to 304, and 25 mm gives 200. Math.Max keeps each dimension at
        ' least 1 pixel.
        Dim w As Integer = Math.Max(1, CInt(_tmpl.WidthMm / 25.4F * dpi))
        Dim h As Integer = Math.Max(1, CInt(_tmpl.HeightMm / 25.4F * dpi))

        ' حد أقصى لتوفير الذاكرة
        w = Math.Min(w, 8000) : h = Math.Min(h, 8000)

        Dim bmp As New Bitmap(w, h)
        ' مهم: ضع الدقة قبل الرسم لتفادي أي سلوك افتراضي 96dpi
        bmp.SetResolution(Math.Max(1, dpi), Math.Max(1, dpi))
        Using g As Graphics = Graphics.FromImage(bmp)
            ' استخدم نفس رسامة الطباعة لتطابق الشكل 1:1
            LabelPrinting.DrawLabel(g, _sample, _tmpl)
        End Using

        ' Each render allocates a new bitmap, so the previous one is disposed to free its memory.
        If picPreview.Image IsNot Nothing Then picPreview.Image.Dispose()
        picPreview.Image = bmp
    End Sub
End Class
