' Fills a dropdown with labelled date ranges and keeps a start and end picker in step with the
' choice. Each selection maps its label to a range type and gets the dates from DateRangeHelper.
' It then adjusts both ends through CustomDayHelper before writing them to the pickers. The
' pickers start out set to today's range.
Imports Bunifu.UI.WinForms
Imports Guna.UI2.WinForms

Public Class DateRangeComboHelper
    ''' <summary>
    ''' A new dictionary is built on every access, so each call to InitCombo binds its own copy.
    ''' </summary>
    Public Shared ReadOnly Property DateRanges As Dictionary(Of String, DateRangeTypeEnum)
        Get
            Return New Dictionary(Of String, DateRangeTypeEnum) From {
                {"اليوم", DateRangeTypeEnum.Today},
                {"أمس", DateRangeTypeEnum.Yesterday},
                {"آخر 3 أيام", DateRangeTypeEnum.Last3Days},
                {"آخر 7 أيام", DateRangeTypeEnum.Last7Days},
                {"هذا الأسبوع", DateRangeTypeEnum.ThisWeek},
                {"الأسبوع الماضي", DateRangeTypeEnum.LastWeek},
                {"آخر 15 يوم", DateRangeTypeEnum.Last15Days},
                {"هذا الشهر", DateRangeTypeEnum.ThisMonth},
                {"الشهر الماضي", DateRangeTypeEnum.LastMonth},
                {"آخر 30 يوم", DateRangeTypeEnum.Last30Days},
                {"آخر 60 يوم", DateRangeTypeEnum.Last60Days},
                {"آخر 90 يوم", DateRangeTypeEnum.Last90Days},
                {"هذا الربع", DateRangeTypeEnum.ThisQuarter},
                {"الربع الماضي", DateRangeTypeEnum.LastQuarter},
                {"هذه السنة", DateRangeTypeEnum.ThisYear},
                {"السنة الماضية", DateRangeTypeEnum.LastYear}
            }
        End Get
    End Property

    Public Shared Sub InitCombo(combo As BunifuDropdown, startDatePicker As Guna2DateTimePicker, endDatePicker As Guna2DateTimePicker)
        ' Through the BindingSource, each item is a KeyValuePair, so "Key" supplies the label
        ' shown and "Value" the range type.
        combo.DataSource = New BindingSource(DateRanges, Nothing)
        combo.DisplayMember = "Key"
        combo.ValueMember = "Value"
        ' The change handler is attached only after this, so clearing the selection here does not
        ' run the range logic.
        combo.SelectedIndex = -1

        AddHandler combo.SelectedIndexChanged, Sub()

                                                   ' SelectedItem is the bound KeyValuePair, and its
                                                   ' Value is the chosen range type.
                                                   Dim selected As DateRangeTypeEnum = CType(combo.SelectedItem, KeyValuePair(Of String, DateRangeTypeEnum)).Value
                                                   Dim range = DateRangeHelper.GetDateRange(selected)
                                                   Dim rangeStart As DateTime = CustomDayHelper.ApplyStartTimeToDate(range.Item1)
                                                   ' The end time is built from both the range start
                                                   ' and the range end.
                                                   Dim rangeEnd = CustomDayHelper.ApplyEndTimeToDate(range.Item1, range.Item2)
                                                   startDatePicker.Value = rangeStart
                                                   endDatePicker.Value = rangeEnd
                                               End Sub


        ' Only the pickers are set to today here; the combo itself stays with no item selected.
        Dim rangeDay = DateRangeHelper.GetDateRange(DateRangeTypeEnum.Today)
        Dim startDay As DateTime = CustomDayHelper.ApplyStartTimeToDate(rangeDay.Item1)
        Dim endDay = CustomDayHelper.ApplyEndTimeToDate(rangeDay.Item1, rangeDay.Item2)
        startDatePicker.Value = startDay
        endDatePicker.Value = endDay

    End Sub
End Class
