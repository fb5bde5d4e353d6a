' Configures the report grid GridView1 for the month picked in cmbBulan. SetGrid first turns the
' selected combo index into four month numbers that step back one month at a time, wrapping from 1
' to 12, and stores them in the class-level fields BulanBerjalan, BulanSebelum, BulanLalu and
' BulanLama. It then walks the grid's columns by position. Each configured column gets a caption,
' most built from one of those months through GetNamaBulan, and is made read-only; amount columns
' also get a thousands-grouped format and a footer sum. Last, it switches on the footer,
' auto-filter row and cell merging and turns off automatic column width. Because columns are
' reached by index, the bound data must already supply at least 49 columns in the expected order,
' and captions only follow a new month when SetGrid runs again.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmLaporanPiutang2021
    Inherits XtraForm

    ''' <summary>
    ''' Takes no arguments: its only input is cmbBulan.SelectedIndex, and its output is the property
    ''' state of GridView1 plus the four month fields. Every statement assigns a property rather
    ''' than adding anything, so repeated calls overwrite the same settings and never duplicate
    ''' columns, captions or summaries.
    ''' </summary>
    Sub SetGrid()
        ' GridView is a reference type, so this local points at the same view object as GridView1
        ' and every change made through it lands on the grid itself.
        Dim GrdView As GridView
        ' SelectedIndex is zero-based, so the first combo item gives month 1 and the twelfth gives
        ' 12. With no selection SelectedIndex is -1, BulanBerjalan becomes 0, and the chain below
        ' yields 11, 10 and 9, while the columns labelled with BulanBerjalan pass 0 to
        ' GetNamaBulan.
        BulanBerjalan = cmbBulan.SelectedIndex + 1
        ' One month before the selected one. Example: selecting the first item gives BulanBerjalan
        ' 1, so this starts at 0 and the wrap below turns it into 12.
        BulanSebelum = BulanBerjalan - 1
        ' The test is <= 0 rather than = 0, so the -1 that an empty selection produces also wraps,
        ' to 11. A single +12 is enough because BulanBerjalan is never below 0 here, so
        ' BulanSebelum is never below -1.
        If BulanSebelum <= 0 Then
            BulanSebelum = BulanSebelum + 12
        End If

        ' Two months back, derived from the already wrapped BulanSebelum so that the wrap chains
        ' correctly across the year boundary. Example: BulanBerjalan 2 gives BulanSebelum 1, and
        ' BulanLalu goes from 0 to 12.
        BulanLalu = BulanSebelum - 1
        If BulanLalu <= 0 Then
            BulanLalu = BulanLalu + 12
        End If
        ' Three months back, derived the same way. Traced for BulanBerjalan 3: BulanSebelum 2,
        ' BulanLalu 1, BulanLama goes from 0 to 12. For BulanBerjalan 12 nothing wraps and the
        ' values are 11, 10 and 9. The running example below uses BulanBerjalan 3.
        BulanLama = BulanLalu - 1
        If BulanLama <= 0 Then
            BulanLama = BulanLama + 12
        End If

        ' From here on, columns are addressed by position, not by field name. The data source's
        ' column order alone decides which field receives which caption, format and footer sum, so
        ' inserting or reordering a source column shifts every setting after it.
        GrdView = GridView1
        ' Column 0 gets a caption but is hidden, so it keeps its place in the collection and in
        ' the index numbering used below without taking screen space.
        GrdView.Columns.Item(0).Caption = "No. "
        GrdView.Columns.Item(0).Visible = False
        ' Column 1 is a text column. The Contains filter condition set next lets a partial entry
        ' in the auto-filter row match any row whose text includes it, rather than only rows that
        ' start with it.
        GrdView.Columns.Item(1).Caption = "Nama Agent"
        GrdView.Columns.Item(1).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        ' Column 1 keeps AllowMerge True, and the view-level AllowCellMerge switched on at the end
        ' draws adjacent rows with equal values in this column as one merged cell.
        GrdView.Columns.Item(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        ' Pinning to the left keeps this column in view while the long run of amount columns
        ' scrolls sideways. Sideways scrolling happens because ColumnAutoWidth is turned off at
        ' the end.
        GrdView.Columns.Item(1).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left

        ' Column 2 opens the amount columns and is the only receivable column labelled with
        ' BulanLama, three months back. In the running example it shows the name GetNamaBulan
        ' returns for 12.
        GrdView.Columns.Item(2).Caption = "Piutang sampai " & GetNamaBulan(BulanLama)
        GrdView.Columns.Item(2).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        ' AllowMerge is set True here and then False a few lines further down. The later
        ' assignment is what holds, so amount columns never merge even though the view allows
        ' merging. Every amount column repeats this pair.
        GrdView.Columns.Item(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        ' The custom pattern "#,##" groups thousands and shows no decimals, so 1234567.8 appears
        ' as 1,234,568 under a culture with comma grouping. Every digit placeholder is optional,
        ' so a zero amount shows as an empty cell rather than 0.
        GrdView.Columns.Item(2).DisplayFormat.FormatString = "#,##"
        ' Custom tells the grid to treat the FormatString above as a custom numeric format applied
        ' to the cell value. The two properties work as a pair on every amount column.
        GrdView.Columns.Item(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        ' The footer total adds up this column over the rows that pass the current filter.
        ' Narrowing the list through the auto-filter row therefore changes the footer figures too.
        GrdView.Columns.Item(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(2).SummaryItem.DisplayFormat = "{0}"
        ' DisplayFormat is assigned twice and this second value replaces the first. A column sum
        ' of 1234567.5 reads "Rp. 1,234,567.50" under a culture using comma grouping and a dot
        ' decimal separator. The footer keeps two decimals while the cells above show none, so the
        ' total can differ from adding up the rounded cell texts.
        GrdView.Columns.Item(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Columns 3 to 9 form one block labelled with BulanLalu, two months back, so in the
        ' running example all seven captions carry the name for month 1.
        GrdView.Columns.Item(3).Caption = "Piutang " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(3).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(3).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(3).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 4 pairs the caption "Total Piutang sampai" with BulanLalu, whereas column 2 used
        ' BulanLama. Reading columns 2, 3 and 4 left to right gives: up to the older month, for
        ' BulanLalu, then up to BulanLalu. SetGrid only labels column 4; its values come straight
        ' from the source at that index.
        GrdView.Columns.Item(4).Caption = "Total Piutang sampai " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(4).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(4).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(4).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Columns 5, 6 and 7 carry one payment channel each, named in plain caption text. The data
        ' shown under each depends only on its position in the bound source.
        GrdView.Columns.Item(5).Caption = "Pembayaran BCA " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(5).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(5).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(5).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Same settings as column 5: read-only, grouped format, footer sum, and a BulanLalu
        ' caption.
        GrdView.Columns.Item(6).Caption = "Pembayaran BRI " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(6).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(6).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(6).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(6).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(6).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Cash is the last of the three channel columns in this block. In the commission block
        ' that follows it comes first.
        GrdView.Columns.Item(7).Caption = "Pembayaran Cash " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(7).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(7).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(7).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(7).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(7).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 8 is labelled as a total, but SetGrid computes nothing from columns 5 to 7. It
        ' only formats and sums whatever the source supplies at index 8.
        GrdView.Columns.Item(8).Caption = "Total Payment " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(8).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(8).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(8).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(8).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(8).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(8).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 9 closes the BulanLalu receivable group. Like every amount column, its footer
        ' adds up per-row values rather than deriving a total from the other footers.
        GrdView.Columns.Item(9).Caption = "Sisa Piutang sampai " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(9).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(9).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(9).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(9).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(9).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(9).SummaryItem.DisplayFormat = "Rp. {0:n2}"


        ' Column 10 is the second and last column tied to BulanLama and starts the commission part
        ' of the older months. In the running example it shares month 12 with column 2.
        GrdView.Columns.Item(10).Caption = "Komisi sampai " & GetNamaBulan(BulanLama)
        GrdView.Columns.Item(10).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(10).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(10).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(10).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"


        ' Columns 11 to 15 carry commission figures for BulanLalu: the commission itself, three
        ' payment channels with Cash first, and what remains. The channel order differs from
        ' columns 5 to 7, where Cash comes last.
        GrdView.Columns.Item(11).Caption = "Komisi " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(11).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(11).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(11).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(11).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(11).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(11).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' First commission channel column for BulanLalu.
        GrdView.Columns.Item(12).Caption = "Pembayaran Komisi Cash " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(12).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(12).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(12).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(12).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(12).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Second commission channel column for BulanLalu, same settings as its neighbours.
        GrdView.Columns.Item(13).Caption = "Pembayaran Komisi BCA " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(13).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(13).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(13).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(13).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(13).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(13).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Third commission channel column for BulanLalu.
        GrdView.Columns.Item(14).Caption = "Pembayaran Komisi BRI " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(14).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(14).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(14).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(14).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(14).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(14).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 15 ends the BulanLalu part. The next column switches to BulanSebelum, one month
        ' back.
        GrdView.Columns.Item(15).Caption = "Sisa Komisi " & GetNamaBulan(BulanLalu)
        GrdView.Columns.Item(15).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(15).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(15).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(15).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(15).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(15).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(15).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Columns 16 to 27 are the BulanSebelum block, twelve columns, for month 2 in the running
        ' example. Unlike the BulanLalu block, it has an EDC column at 17 and no "Total Piutang
        ' sampai" column, so its positions are not a simple offset of columns 3 to 15.
        GrdView.Columns.Item(16).Caption = "Piutang " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(16).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(16).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(16).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(16).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(16).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(16).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(16).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 17 is the EDC column for BulanSebelum. It has no counterpart in the BulanLalu
        ' block, but one at column 29 for BulanBerjalan.
        GrdView.Columns.Item(17).Caption = "EDC " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(17).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(17).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(17).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(17).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(17).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' In this block the channel order of the receivable payments is the same as in columns 5
        ' to 7: BCA, BRI, then Cash.
        GrdView.Columns.Item(18).Caption = "Pembayaran BCA " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(18).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(18).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(18).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(18).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(18).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Second receivable channel column for BulanSebelum.
        GrdView.Columns.Item(19).Caption = "Pembayaran BRI " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(19).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(19).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(19).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(19).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(19).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Third receivable channel column for BulanSebelum.
        GrdView.Columns.Item(20).Caption = "Pembayaran Cash " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(20).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(20).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(20).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(20).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(20).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Labelled as a total and, like column 8, only displayed and summed, never computed here.
        GrdView.Columns.Item(21).Caption = "Total Payment " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(21).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(21).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(21).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(21).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(21).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 22 closes the receivable part of the BulanSebelum block. Its caption says "Sisa
        ' Piutang" without "sampai", unlike column 9.
        GrdView.Columns.Item(22).Caption = "Sisa Piutang " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(22).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(22).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(22).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(22).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(22).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 23 starts the commission part of the BulanSebelum block, in the same order as
        ' columns 11 to 15: commission, Cash, BCA, BRI, remainder.
        GrdView.Columns.Item(23).Caption = "Komisi " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(23).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(23).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(23).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(23).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(23).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Commission channel Cash for BulanSebelum.
        GrdView.Columns.Item(24).Caption = "Pembayaran Komisi Cash " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(24).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(24).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(24).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(24).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Commission channel BCA for BulanSebelum.
        GrdView.Columns.Item(25).Caption = "Pembayaran Komisi BCA " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(25).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(25).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(25).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(25).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(25).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Commission channel BRI for BulanSebelum.
        GrdView.Columns.Item(26).Caption = "Pembayaran Komisi BRI " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(26).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(26).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(26).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(26).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(26).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(26).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Splitting the caption into "Sisa Komisi" & " " builds the same text as writing "Sisa
        ' Komisi " in one piece. Column 27 ends the BulanSebelum block.
        GrdView.Columns.Item(27).Caption = "Sisa Komisi" & " " & GetNamaBulan(BulanSebelum)
        GrdView.Columns.Item(27).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(27).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(27).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(27).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(27).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(27).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Columns 28 to 39 repeat the layout of 16 to 27 for BulanBerjalan, the selected month
        ' itself. Each index is exactly 12 above its BulanSebelum counterpart (28 with 16, 29 with
        ' 17, up to 39 with 27), so a layout change in one block has a partner 12 positions away.
        GrdView.Columns.Item(28).Caption = "Piutang " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(28).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(28).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(28).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(28).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(28).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(28).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' EDC column for the selected month, the partner of column 17.
        GrdView.Columns.Item(29).Caption = "EDC " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(29).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(29).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(29).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(29).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(29).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(29).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Receivable channel BCA for BulanBerjalan, the partner of column 18.
        GrdView.Columns.Item(30).Caption = "Pembayaran BCA " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(30).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(30).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(30).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(30).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(30).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(30).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Receivable channel BRI for BulanBerjalan, the partner of column 19.
        GrdView.Columns.Item(31).Caption = "Pembayaran BRI " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(31).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(31).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(31).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(31).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(31).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(31).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Receivable channel Cash for BulanBerjalan, the partner of column 20.
        GrdView.Columns.Item(32).Caption = "Pembayaran Cash " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(32).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(32).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(32).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(32).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(32).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(32).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Displayed and summed only, like the other "Total Payment" columns 8 and 21.
        GrdView.Columns.Item(33).Caption = "Total Payment " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(33).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(33).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(33).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(33).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(33).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(33).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(33).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(33).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Closes the receivable part for BulanBerjalan, the partner of column 22.
        GrdView.Columns.Item(34).Caption = "Sisa Piutang " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(34).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(34).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(34).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(34).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(34).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(34).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(34).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(34).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Starts the commission part for BulanBerjalan, the partner of column 23.
        GrdView.Columns.Item(35).Caption = "Komisi " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(35).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(35).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(35).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(35).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(35).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(35).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(35).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(35).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Commission channel Cash for BulanBerjalan.
        GrdView.Columns.Item(36).Caption = "Pembayaran Komisi Cash " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(36).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(36).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(36).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(36).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(36).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(36).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Commission channel BCA for BulanBerjalan.
        GrdView.Columns.Item(37).Caption = "Pembayaran Komisi BCA " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(37).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(37).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(37).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(37).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(37).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(37).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Commission channel BRI for BulanBerjalan.
        GrdView.Columns.Item(38).Caption = "Pembayaran Komisi BRI " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(38).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(38).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(38).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(38).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(38).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(38).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Last month-labelled column. Everything after it has fixed captions that do not change
        ' with the month selection.
        GrdView.Columns.Item(39).Caption = "Sisa Komisi" & " " & GetNamaBulan(BulanBerjalan)
        GrdView.Columns.Item(39).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(39).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(39).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(39).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(39).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(39).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(39).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(39).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Columns 40 to 43 carry fixed captions with no month name, so they read the same whatever
        ' cmbBulan shows. They still get the grouped format and footer sum. Their values come from
        ' the source; SetGrid does not add up the month blocks for them.
        GrdView.Columns.Item(40).Caption = "Grand Total Payment Komisi "
        GrdView.Columns.Item(40).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(40).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(40).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(40).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(40).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(40).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(40).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(40).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Fixed caption; same numeric treatment as column 40.
        GrdView.Columns.Item(41).Caption = "Grand Total Sisa Komisi "
        GrdView.Columns.Item(41).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(41).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(41).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(41).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(41).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(41).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Fixed caption for the receivable grand total. Its footer sum is formatted like every
        ' other amount footer.
        GrdView.Columns.Item(42).Caption = "Grand Total Payment Piutang"
        GrdView.Columns.Item(42).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(42).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(42).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(42).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(42).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(42).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Column 43 is the last amount column. The three columns after it are text and get no
        ' format or summary.
        GrdView.Columns.Item(43).Caption = "Grand Total Sisa Piutang"
        GrdView.Columns.Item(43).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(43).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(43).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(43).DisplayFormat.FormatString = "#,##"
        GrdView.Columns.Item(43).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GrdView.Columns.Item(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        GrdView.Columns.Item(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GrdView.Columns.Item(43).SummaryItem.DisplayFormat = "{0}"
        GrdView.Columns.Item(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        ' Columns 44 to 46 are text columns. They get no display format and no footer summary, and
        ' their AllowMerge stays True, so with cell merging on, equal adjacent values merge as in
        ' column 1.
        GrdView.Columns.Item(44).Caption = "Kolektor"
        GrdView.Columns.Item(44).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(44).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(44).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

        ' Text column with a Contains filter, so typing part of a value in the filter row matches
        ' it.
        GrdView.Columns.Item(45).Caption = "Telp"
        GrdView.Columns.Item(45).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(45).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(45).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


        ' Third text column; same settings as columns 44 and 45.
        GrdView.Columns.Item(46).Caption = "Sales"
        GrdView.Columns.Item(46).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(46).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(46).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

        ' Columns 47 and 48 are hidden like column 0. They keep their captions and filter
        ' condition but take no screen space, and their filter cells do not appear in the
        ' auto-filter row.
        GrdView.Columns.Item(47).Caption = "Periode Bulan"
        GrdView.Columns.Item(47).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(47).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(47).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(47).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(47).Visible = False

        ' Last index touched here, so the bound source needs at least 49 columns for every access
        ' above to reach an existing column.
        GrdView.Columns.Item(48).Caption = "Periode Tahun"
        GrdView.Columns.Item(48).OptionsColumn.AllowEdit = False
        GrdView.Columns.Item(48).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        GrdView.Columns.Item(48).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GrdView.Columns.Item(48).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
        GrdView.Columns.Item(48).Visible = False

        ' Runs after every caption has been set, so the widths account for the final header texts.
        ' It also sizes to the cell contents present at the time of the call, so the widths
        ' reflect whatever rows are bound when SetGrid runs.
        GrdView.BestFitColumns()
        ' Without the footer the SummaryItem settings above have nowhere to appear. Turning it on
        ' makes every Sum footer visible.
        GrdView.OptionsView.ShowFooter = True
        ' Shows the filter row in which the Contains conditions set on each column take effect.
        GrdView.OptionsView.ShowAutoFilterRow = True
        ' View-level switch for merging. Only columns whose final AllowMerge value is True (1 and
        ' 44 to 46 among the visible ones) actually merge.
        GrdView.OptionsView.AllowCellMerge = True
        ' Prompt text shown in the empty group panel, inviting the user to drag a column header
        ' there to group rows by it.
        GrdView.GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        ' With automatic width off, the columns keep the best-fit widths computed above. The grid
        ' then scrolls horizontally instead of squeezing the 46 visible columns into the view
        ' width, which is why column 1 is pinned.
        GrdView.OptionsView.ColumnAutoWidth = False
        ' Only clears the local alias. GridView1 keeps every setting applied above.
        GrdView = Nothing
    End Sub

End Class
