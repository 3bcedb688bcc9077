' A Windows Forms screen for products: the constructor builds the designer controls and applies
' the shared style with the form's Arabic title. On load it fills the lookup combo boxes, loads
' the next code, loads the product list, resets the form, builds the opening-balance grid, and
' loads store data once, in that order. The view models and the selection, edit-mode and
' store-dictionary fields are form-level state shared by its methods.
Partial Public Class frmProducts
    Inherits System.Windows.Forms.Form

    ' Initialize the ViewModel for database actions
    Dim viewModel As New ProductViewModel
    Dim storeViewModel As New StoreViewModel()
    Dim productTransactionViewModel As New ProductTransactionViewModel()
    Dim selectedCode As Integer = 0
    Dim isEditMode As Boolean = False
    Private storeDataDict As New Dictionary(Of String, StoreData)

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the designer-created controls exist before styling.
        FormHelper.ApplyStandardStyle(Me, "المنتجات", Nothing, Nothing)
    End Sub

    Private Sub frmProducts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadCombos()
        LoadNextCode()
        LoadProducts()
        ResetForm()
        PrepareOpeningBalanceGrid()
        LoadStoreDataOnce()
    End Sub
    Private Sub LoadCombos()
        Mcontrol.FillComboBox(COMBO_CATEGORY_CODE, "PRODUCT_CATEGORIES", "CATEGORY_NAME", "CATEGORY_CODE", "")
        ' Only the unit fill keeps its returned table, in unitDataTable.
        unitDataTable = Mcontrol.FillComboBox(COMBO_UNIT_CODE, "PRODUCT_UNITS", "UNIT_NAME", "UNIT_CODE", "")
        Mcontrol.FillComboBox(COMBO_BRAND_CODE, "PRODUCT_BRANDS", "BRAND_NAME", "BRAND_CODE", "")
        Mcontrol.FillComboBox(COMBO_COUNTRY_CODE, "PRODUCT_COUNTRIES", "COUNTRY_NAME", "COUNTRY_CODE", "")
        Mcontrol.FillComboBox(COMBO_COLOR_CODE, "PRODUCT_COLORS", "COLOR_NAME", "COLOR_CODE", "")
        Mcontrol.FillComboBox(COMBO_MATERIAL_CODE, "PRODUCT_MATERIALS", "MATERIAL_NAME", "MATERIAL_CODE", "")
        Mcontrol.FillComboBox(COMBO_SIZE_CODE, "PRODUCT_SIZES", "SIZE_NAME", "SIZE_CODE", "")
        Mcontrol.FillComboBox(COMBO_STORE_CODE, "PRODUCT_STORE", "STORE_NAME", "STORE_CODE", "")
    End Sub
    Private Sub PrepareOpeningBalanceGrid()
        With DataGridOpeningBalance
            ' Clearing first means a repeat call rebuilds the grid instead of duplicating columns.
            .Columns.Clear()

            ' Display and value members are both STORE_NAME, so each cell holds the store's name,
            ' not its STORE_CODE.
            Dim storeColumn As New DataGridViewComboBoxColumn With {
                .Name = "STORE_NAME",
                .HeaderText = "المخزن",
                .DataSource = Mcontrol.LoadCombo("PRODUCT_STORE", "STORE_CODE", "STORE_NAME"),
                .DisplayMember = "STORE_NAME",
                .ValueMember = "STORE_NAME",
                .AutoComplete = True
            }
            .Columns.Add(storeColumn)

            ' A plain text column, so nothing here restricts quantities to numbers.
            .Columns.Add(New DataGridViewTextBoxColumn With {
                .Name = "QUANTITY",
                .HeaderText = "الكمية"
            })
        End With

    End Sub
End Class
