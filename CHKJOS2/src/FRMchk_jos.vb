''' <summary>
''' Reads resistor and capacitor values. The color-band pickers join the chosen digits as text and
''' use the last band as a base-ten exponent. The chip-code pickers do the same, but an R or L marks
''' a decimal point. A reverse path turns a typed value and unit into band settings on two
''' band-display controls. On load, every picker is filled from a list whose first entry is blank,
''' so each calculation treats a SelectedIndex below 1 as no choice made. The chip pickers are found
''' by name inside grpChip4, and the mode picker decides both whether the fourth chip picker shows
''' and whether three or four chip digits are read.
''' </summary>
Public Class FRMchk_jos
    Private WithEvents Cmblist_4color As ArrayList
    Private WithEvents Cmblist_5color As ArrayList

    ''' <summary>
    ''' Numeric band values from the three 4-band pickers, filled fresh by ReDim on every resistance
    ''' or capacitance calculation, so nothing from an earlier run remains.
    ''' </summary>
    Private AROM_DATA(2) As Double      '第1色.第2色.第3色
    ''' <summary>
    ''' Band values from the 5-band pickers; the calculation ReDims it to four slots and reads only
    ''' the three digit bands and the exponent band.
    ''' </summary>
    Private AR5OM_DATA(4) As Double     '第1色.第2色.第3色.第4色.誤差色
    ''' <summary>
    ''' Chip-code characters of the three-digit mode: a digit, or "." where R or L was picked,
    ''' concatenated in order to build the number text.
    ''' </summary>
    Private CROM_DATA(2) As String      '第1桁.第2桁.第3桁
    ''' <summary>
    ''' Chip-code characters of the four-digit mode, built the same way as the three-digit array but
    ''' with one more position.
    ''' </summary>
    Private CR4OM_DATA(3) As String     '第1桁.第2桁.第3桁.第4桁
    ''' <summary>
    ''' True at each four-digit position holding R or L; if all are False, the last digit is read as
    ''' an exponent instead of a decimal point being present.
    ''' </summary>
    Private PPOINT2(3) As Boolean       'CR4SUM用
    Private DROM_LIST_INDEX(2) As Int32
    Private DR4OM_LIST_INDEX(4) As Int32
    ''' <summary>
    ''' True at each three-digit position holding R or L; it decides between exponent reading and
    ''' decimal-point reading in the three-digit calculation.
    ''' </summary>
    Private PPOINT1(2) As Boolean 'CRSUM用
    Private blnMEGA_FLG As Boolean

    Private intCmb_3chip_SAVEindex(2) As Int32
    ''' <summary>
    ''' SelectedIndex of each chip picker as of the last chip calculation; the commit handler
    ''' compares against it to clear a result that no longer matches the pickers.
    ''' </summary>
    Private intCmb_4chip_SAVEindex(3) As Int32
    ''' <summary>
    ''' Scale factor used both to apply the L mark and as the MΩ and μF threshold.
    ''' </summary>
    Const dblMega As Double = 1000000 '100万

    Private Sub FRMchk_jos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cmlist_4color_1 As ArrayList '4色用色コードリスト
        Dim Cmlist_4color_2 As ArrayList '4色用色コードリスト
        Dim Cmlist_4color_3 As ArrayList '4色用色コードリスト
        Dim Cmlist_5color_1 As ArrayList '5色用色コードリスト
        Dim Cmlist_5color_2 As ArrayList '5色用色コードリスト
        Dim Cmlist_5color_3 As ArrayList '5色用色コードリスト
        Dim Cmlist_5color_4 As ArrayList '5色用色コードリスト
        Dim Cmlist_4color As New ArrayList '色コード元リスト（0～9）
        Dim Cmlist_5color As New ArrayList '色コード元リスト（金・銀を含む）
        Dim Cmlist_4chip0 As ArrayList

        ' Entry 0 is a blank placeholder, which is why every calculation rejects SelectedIndex
        ' below 1; the other entries carry the digit as LISTVALUE and the color name plus digit as
        ' LISTName.
        With Cmlist_4color
            .Add(New clsLISTdata("", ""))
            .Add(New clsLISTdata(0, "黒 0"))
            .Add(New clsLISTdata(1, "茶 1"))
            .Add(New clsLISTdata(2, "赤 2"))
            .Add(New clsLISTdata(3, "橙 3"))
            .Add(New clsLISTdata(4, "黄 4"))
            .Add(New clsLISTdata(5, "緑 5"))
            .Add(New clsLISTdata(6, "青 6"))
            .Add(New clsLISTdata(7, "紫 7"))
            .Add(New clsLISTdata(8, "灰 8"))
            .Add(New clsLISTdata(9, "白 9"))
        End With

        ' Same digits as the 0–9 list, plus gold -1 and silver -2; these negative values only make
        ' sense as a multiplier exponent, so this list is given only to multiplier pickers.
        With Cmlist_5color
            .Add(New clsLISTdata("", ""))
            .Add(New clsLISTdata(0, "黒 0"))
            .Add(New clsLISTdata(1, "茶 1"))
            .Add(New clsLISTdata(2, "赤 2"))
            .Add(New clsLISTdata(3, "橙 3"))
            .Add(New clsLISTdata(4, "黄 4"))
            .Add(New clsLISTdata(5, "緑 5"))
            .Add(New clsLISTdata(6, "青 6"))
            .Add(New clsLISTdata(7, "紫 7"))
            .Add(New clsLISTdata(8, "灰 8"))
            .Add(New clsLISTdata(9, "白 9"))
            .Add(New clsLISTdata(-1, "金-1"))
            .Add(New clsLISTdata(-2, "銀-2"))
        End With

        '４色用コンボボックスデータ設定１つめ
        ' Each picker gets its own copy, because controls bound to the same list share one
        ' CurrencyManager and would move together. The clone is shallow, so the clsLISTdata items
        ' are shared.
        Cmlist_4color_1 = CType(Cmlist_4color.Clone(), ArrayList)
        Cmlist_4color_2 = CType(Cmlist_4color.Clone(), ArrayList)
        ' The third 4-band picker is the multiplier, so it gets the list with gold and silver to
        ' allow exponents -1 and -2.
        Cmlist_4color_3 = CType(Cmlist_5color.Clone(), ArrayList)

        Cmb_4color1.DataSource = Cmlist_4color_1
        Cmb_4color1.DisplayMember = "LISTName"
        Cmb_4color1.ValueMember = "LISTVALUE"

        Cmb_4color2.DataSource = Cmlist_4color_2
        Cmb_4color2.DisplayMember = "LISTName"
        Cmb_4color2.ValueMember = "LISTVALUE"

        Cmb_4color3.DataSource = Cmlist_4color_3
        Cmb_4color3.DisplayMember = "LISTName"
        Cmb_4color3.ValueMember = "LISTVALUE"
        'RANKコアで設定１つめ
        With Cmb_AR_RANK2
            ' These texts are matched literally by RANK_RTN, so an item renamed here must be
            ' renamed there too.
            .Items.Insert(0, "金")
            .Items.Insert(1, "銀")
            .Items.Insert(2, "無色")
            .Items.Insert(3, "黒")
            .Items.Insert(4, "茶")
            .Items.Insert(5, "緑")
            .Items.Insert(6, "青")
            .Items.Insert(7, "紫")
        End With

        With Cmb_AR_RANK1
            ' Each text must match a Case in Cmb_AR_RANK1_SelectedIndexChanged exactly; an item
            ' with no match leaves the result label unchanged.
            .Items.Insert(0, "白、なし")
            .Items.Insert(1, "黒、茶")
            .Items.Insert(2, "灰、茶")
            .Items.Insert(3, "金、黒")
            .Items.Insert(4, "銀、黒")
            .Items.Insert(5, "金、灰")
            .Items.Insert(6, "赤、黒")
            .Items.Insert(7, "黒、白")
            .Items.Insert(8, "銀、茶")
            .Items.Insert(9, "銀、灰")
            .Items.Insert(10, "黒、灰")
            .Items.Insert(11, "黒、黒")
            .Items.Insert(12, "金、紫")
            .Items.Insert(13, "銀、銀")
            .Items.Insert(14, "金、白")
        End With

        '５色RANKコアで設定
        With Cmb_AR5_RANK2
            .Items.Insert(0, "金")
            .Items.Insert(1, "銀")
            .Items.Insert(2, "無色")
            .Items.Insert(3, "黒")
            .Items.Insert(4, "茶")
            .Items.Insert(5, "緑")
            .Items.Insert(6, "青")
            .Items.Insert(7, "紫")
        End With

        '５色用コンボボックスデータ設定１つめ
        Cmlist_5color_1 = CType(Cmlist_4color.Clone(), ArrayList)
        Cmlist_5color_2 = CType(Cmlist_4color.Clone(), ArrayList)
        Cmlist_5color_3 = CType(Cmlist_4color.Clone(), ArrayList)
        ' Only the fourth 5-band picker, the exponent, gets the gold/silver list; the first three
        ' are plain digits.
        Cmlist_5color_4 = CType(Cmlist_5color.Clone(), ArrayList)

        Cmb_5color1.DataSource = Cmlist_5color_1
        Cmb_5color1.DisplayMember = "LISTName"
        Cmb_5color1.ValueMember = "LISTVALUE"

        Cmb_5color2.DataSource = Cmlist_5color_2
        Cmb_5color2.DisplayMember = "LISTName"
        Cmb_5color2.ValueMember = "LISTVALUE"

        Cmb_5color3.DataSource = Cmlist_5color_3
        Cmb_5color3.DisplayMember = "LISTName"
        Cmb_5color3.ValueMember = "LISTVALUE"

        Cmb_5color4.DataSource = Cmlist_5color_4
        Cmb_5color4.DisplayMember = "LISTName"
        Cmb_5color4.ValueMember = "LISTVALUE"

        '４ＣＨＩＰ２用コンボボックスデータ設定１つめ
        Cmlist_4chip0 = New ArrayList()
        ' Values are strings, including "R" and "L", because the chip calculations compare
        ' SelectedValue to "R" and "L" and concatenate values as text.
        With Cmlist_4chip0
            .Add(New clsLISTdata("", ""))
            .Add(New clsLISTdata("0", "0"))
            .Add(New clsLISTdata("1", "1"))
            .Add(New clsLISTdata("2", "2"))
            .Add(New clsLISTdata("3", "3"))
            .Add(New clsLISTdata("4", "4"))
            .Add(New clsLISTdata("5", "5"))
            .Add(New clsLISTdata("6", "6"))
            .Add(New clsLISTdata("7", "7"))
            .Add(New clsLISTdata("8", "8"))
            .Add(New clsLISTdata("9", "9"))
            .Add(New clsLISTdata("R", "R"))
            .Add(New clsLISTdata("L", "L"))
        End With

        '４ＣＨＩＰ用コンボボックスデータ設定１つめ
        Dim Cmlist4chip_1 As ArrayList
        Dim Cmlist4chip_2 As ArrayList
        Dim Cmlist4chip_3 As ArrayList
        Dim Cmlist4chip_4 As ArrayList

        Cmlist4chip_1 = CType(Cmlist_4chip0.Clone(), ArrayList)
        Cmlist4chip_2 = CType(Cmlist_4chip0.Clone(), ArrayList)
        Cmlist4chip_3 = CType(Cmlist_4chip0.Clone(), ArrayList)
        Cmlist4chip_4 = CType(Cmlist_4chip0.Clone(), ArrayList)

        Cmb_4chip1.DataSource = Cmlist4chip_1
        Cmb_4chip1.DisplayMember = "LISTName"
        Cmb_4chip1.ValueMember = "LISTVALUE"

        Cmb_4chip2.DataSource = Cmlist4chip_2
        Cmb_4chip2.DisplayMember = "LISTName"
        Cmb_4chip2.ValueMember = "LISTVALUE"

        Cmb_4chip3.DataSource = Cmlist4chip_3
        Cmb_4chip3.DisplayMember = "LISTName"
        Cmb_4chip3.ValueMember = "LISTVALUE"

        Cmb_4chip4.DataSource = Cmlist4chip_4
        Cmb_4chip4.DisplayMember = "LISTName"
        Cmb_4chip4.ValueMember = "LISTVALUE"

        ReDim intCmb_3chip_SAVEindex(2)

        '単位用コンボボックスデータ設定
        Dim Cmlist_tani As New ArrayList

        With Cmlist_tani
            ' LISTVALUE 0–3 is the selector that DISP_TEIKOtoColor turns into 1, 1000, one million
            ' or one billion.
            .Add(New clsLISTdata(0, "Ω"))
            .Add(New clsLISTdata(1, "ＫΩ"))
            .Add(New clsLISTdata(2, "ＭΩ"))
            .Add(New clsLISTdata(3, "ＧΩ")) 'GΩ
        End With

        Dim Cmlist_tani4 As ArrayList
        Dim Cmlist_tani5 As ArrayList
        Cmlist_tani4 = CType(Cmlist_tani.Clone(), ArrayList)
        Cmlist_tani5 = CType(Cmlist_tani.Clone(), ArrayList)
        cmbRtani4.DataSource = Cmlist_tani4
        cmbRtani4.DisplayMember = "LISTName"
        cmbRtani4.ValueMember = "LISTVALUE"

        cmbRtani5.DataSource = Cmlist_tani5
        cmbRtani5.DisplayMember = "LISTName"
        cmbRtani5.ValueMember = "LISTVALUE"

        cmb_cipMODE.Items.Insert(0, "３桁表示")
        cmb_cipMODE.Items.Insert(1, "４桁表示")
        ' Changing the index from -1 to 0 raises SelectedIndexChanged, which hides the fourth chip
        ' picker for the default three-digit mode.
        cmb_cipMODE.SelectedIndex = 0

        ' Tells the two band-display controls which layout each one shows; DISP_TEIKOtoColor
        ' writes five bands to uCtrl5color and four to uCtrl4color.
        uCtrl5color.MP5colorMODE = True
        uCtrl4color.MP5colorMODE = False
    End Sub
    Private Sub ENDStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ENDStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Computes resistance from the three 4-band pickers: two digits and a power-of-ten exponent.
    ''' </summary>
    Private Sub AR_SUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AR_SUM.Click
        Dim ans_data As Double
        ' Each check stops at the first unchosen picker and moves focus there, so the later
        ' pickers are not checked until this one is set.
        If Cmb_4color1.SelectedIndex < 1 Then
            MsgBox("第１色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_4color1.Focus()
            Exit Sub
        End If
        If Cmb_4color2.SelectedIndex < 1 Then
            MsgBox("第２色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_4color2.Focus()
            Exit Sub
        End If
        If Cmb_4color3.SelectedIndex < 1 Then
            MsgBox("第３色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_4color3.Focus()
            Exit Sub
        End If
        ReDim AROM_DATA(2)
        AROM_DATA(0) = CDbl(Cmb_4color1.SelectedValue.ToString)
        AROM_DATA(1) = CDbl(Cmb_4color2.SelectedValue.ToString)
        AROM_DATA(2) = CDbl(Cmb_4color3.SelectedValue.ToString)

        ' The digits are joined as text with an E exponent and parsed by Val, e.g. 4,7,2 gives
        ' "47E2" = 4700 and gold gives "47E-1" = 4.7.
        ans_data = Val(AROM_DATA(0) & AROM_DATA(1) & "E" & AROM_DATA(2))

        ' Picks the largest unit whose threshold the value reaches, e.g. 4700 falls in the second
        ' case and shows "4.7KΩ"; at 1e12 or more no case matches and the label keeps its previous
        ' text.
        Select Case True
            Case (ans_data >= 0 And ans_data < 1000)
                ANS_AR.Text = ans_data & "Ω"
            Case (ans_data >= 1000 And ans_data < dblMega)
                ANS_AR.Text = ans_data / 1000 & "KΩ"
            Case (ans_data >= dblMega And ans_data < 1000000000)
                ANS_AR.Text = ans_data / dblMega & "MΩ"
            Case (ans_data >= 1000000000 And ans_data < 1000000000000.0#)
                ANS_AR.Text = ans_data / 1000000000 & "GΩ"
        End Select
    End Sub

    ''' <summary>
    ''' Maps a tolerance color name to its letter code and percentage; any other text, including an
    ''' empty one, returns Nothing, which clears the label it is assigned to.
    ''' </summary>
    Private Function RANK_RTN(ByVal RANK_STR As String) As String
        Dim answer As String
        Select Case RANK_STR
            Case "黒"
                answer = "F±１％"
            Case "茶"
                answer = "G±２％"
            Case "緑"
                answer = "D±0.5％"
            Case "青"
                answer = "C±0.25％"
            Case "紫"
                answer = "B±0.1％"
            Case "金"
                answer = "J±５％"
            Case "銀"
                answer = "K±10％"
            Case "無色"
                answer = "M±20％"
            Case Else
                Return Nothing
        End Select
        Return answer
    End Function

    ''' <summary>
    ''' The two rank pickers share the result label ANS_AR_RK, so clicking one blanks the text of
    ''' the other to show which one the label now reflects.
    ''' </summary>
    Private Sub Cmb_AR_RANK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_AR_RANK2.Click
        Cmb_AR_RANK1.Text = Nothing
    End Sub

    Private Sub Cmb_AR_RANK2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_AR_RANK2.SelectedIndexChanged
        ANS_AR_RK.Text = RANK_RTN(Cmb_AR_RANK2.Text)
    End Sub

    Private Sub Cmb_AR_RANK1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_AR_RANK1.Click
        Cmb_AR_RANK2.Text = Nothing
    End Sub

    ''' <summary>
    ''' Translates a two-color pair into its code text; because the Select has no Case Else, an
    ''' unlisted text leaves the previous code in place.
    ''' </summary>
    Private Sub Cmb_AR_RANK1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_AR_RANK1.SelectedIndexChanged

        Select Case Cmb_AR_RANK1.Text
            Case "白、なし"
                ANS_AR_RK.Text = "ZF"
            Case "黒、茶"
                ANS_AR_RK.Text = "MS"
            Case "灰、茶"
                ANS_AR_RK.Text = "NS"
            Case "金、黒"
                ANS_AR_RK.Text = "JC"
            Case "銀、黒"
                ANS_AR_RK.Text = "KC"
            Case "金、灰"
                ANS_AR_RK.Text = "JR"
            Case "赤、黒"
                ANS_AR_RK.Text = "GC"
            Case "黒、白"
                ANS_AR_RK.Text = "M5"
            Case "銀、茶"
                ANS_AR_RK.Text = "KS"
            Case "銀、灰"
                ANS_AR_RK.Text = "KR"
            Case "黒、灰"
                ANS_AR_RK.Text = "MR"
            Case "黒、黒"
                ANS_AR_RK.Text = "MC"
            Case "金、紫"
                ANS_AR_RK.Text = "JU"
            Case "銀、銀"
                ANS_AR_RK.Text = "KB"
            Case "金、白"
                ANS_AR_RK.Text = "J"
        End Select
    End Sub

    ''' <summary>
    ''' Computes resistance from the 5-band pickers: three digits and an exponent, e.g. 4,7,0,1
    ''' gives "470E1" = 4700, shown as "4.7KΩ".
    ''' </summary>
    Private Sub AR5_SUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AR5_SUM.Click
        Dim ans_data As Double
        If Cmb_5color1.SelectedIndex < 1 Then
            MsgBox("第１色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_5color1.Focus()
            Exit Sub
        End If
        If Cmb_5color2.SelectedIndex < 1 Then
            MsgBox("第２色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_5color2.Focus()
            Exit Sub
        End If
        If Cmb_5color3.SelectedIndex < 1 Then
            MsgBox("第３色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_5color3.Focus()
            Exit Sub
        End If
        If Cmb_5color4.SelectedIndex < 1 Then
            MsgBox("第４色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_5color4.Focus()
            Exit Sub
        End If
        ' ReDim with four slots discards earlier contents, so only the four values read below are
        ' present during this calculation.
        ReDim AR5OM_DATA(3)
        AR5OM_DATA(0) = CDbl(Cmb_5color1.SelectedValue.ToString)
        AR5OM_DATA(1) = CDbl(Cmb_5color2.SelectedValue.ToString)
        AR5OM_DATA(2) = CDbl(Cmb_5color3.SelectedValue.ToString)
        AR5OM_DATA(3) = CDbl(Cmb_5color4.SelectedValue.ToString)

        ans_data = Val(AR5OM_DATA(0) & AR5OM_DATA(1) & AR5OM_DATA(2) & "E" & AR5OM_DATA(3))

        Select Case True
            Case (ans_data >= 0 And ans_data < 1000)
                ANS_AR5.Text = ans_data & "Ω"
            Case (ans_data >= 1000 And ans_data < dblMega)
                ANS_AR5.Text = ans_data / 1000 & "KΩ"
            Case (ans_data >= dblMega And ans_data < 1000000000)
                ANS_AR5.Text = ans_data / dblMega & "MΩ"
            Case (ans_data >= 1000000000 And ans_data < 1000000000000.0#)
                ANS_AR5.Text = ans_data / 1000000000 & "GΩ"
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same pickers and digit-plus-exponent math as AR_SUM, but reads the result as
    ''' picofarads and writes to the same ANS_AR label, replacing any resistance shown.
    ''' </summary>
    Private Sub AC_SUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AC_SUM.Click
        Dim ans_data As Double
        If Cmb_4color1.SelectedIndex < 1 Then
            MsgBox("第１色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_4color1.Focus()
            Exit Sub
        End If
        If Cmb_4color2.SelectedIndex < 1 Then
            MsgBox("第２色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_4color2.Focus()
            Exit Sub
        End If
        If Cmb_4color3.SelectedIndex < 1 Then
            MsgBox("第３色が選択されていません。", MsgBoxStyle.Information, "確認")
            Cmb_4color3.Focus()
            Exit Sub
        End If
        ReDim AROM_DATA(2)
        AROM_DATA(0) = CDbl(Cmb_4color1.SelectedValue.ToString)
        AROM_DATA(1) = CDbl(Cmb_4color2.SelectedValue.ToString)
        AROM_DATA(2) = CDbl(Cmb_4color3.SelectedValue.ToString)

        ' E.g. 1,0,3 gives "10E3" = 10000 pF, which the second case shows as "10nF".
        ans_data = Val(AROM_DATA(0) & AROM_DATA(1) & "E" & AROM_DATA(2))

        Select Case True
            Case (ans_data >= 0 And ans_data < 1000)
                ANS_AR.Text = ans_data & "ｐＦ"
            Case (ans_data >= 1000 And ans_data < dblMega)
                ANS_AR.Text = ans_data / 1000 & "ｎＦ"
            Case (ans_data >= dblMega And ans_data < 1000000000)
                ANS_AR.Text = ans_data / dblMega & "μＦ"
            Case (ans_data >= 1000000000 And ans_data < 1000000000000.0#)
                ANS_AR.Text = ans_data / 1000000000 & "ｍＦ"
        End Select
    End Sub

    Private Sub Cmb_AR5_RANK2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_AR5_RANK2.SelectedIndexChanged
        ANS_AR5_RK.Text = RANK_RTN(Cmb_AR5_RANK2.Text)
    End Sub

    ''' <summary>
    ''' Three-digit chip calculation. Without R or L, the third digit is an exponent; with one R or
    ''' L, that position becomes a decimal point, and L also multiplies by one million.
    ''' </summary>
    Private Sub CRSUM(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mpCmb_4chip As ComboBox
        Dim idCmb_4chip As String
        Dim i As Int32
        Dim answer As Double
        Dim blnMEGA_FLG As Boolean

        blnMEGA_FLG = False
        ' The pickers are looked up by the name "Cmb_4chip" plus a digit among grpChip4's
        ' children, so they must keep those names and stay directly in that group.
        For i = 1 To 3
            idCmb_4chip = "Cmb_4chip" + i.ToString
            mpCmb_4chip = CType(grpChip4.Controls(idCmb_4chip), System.Windows.Forms.ComboBox)
            If mpCmb_4chip.SelectedIndex < 1 Then
                MsgBox("選択していない桁があります", MsgBoxStyle.Information, "確認")
                mpCmb_4chip.Focus()
                Exit Sub
            End If
        Next

        '双方の選択リストが、”同じリストならば「１」を加算していき、双方が同じ「１」以上ならエラー、処理を抜ける。
        Dim intCNT As Int32
        intCNT = 0
        '選択した色が、「Ｌ」または「Ｒ」印のものをチェックしてカウント上げ
        For i = 1 To 3
            idCmb_4chip = "Cmb_4chip" + i.ToString
            mpCmb_4chip = CType(grpChip4.Controls(idCmb_4chip), System.Windows.Forms.ComboBox)
            If mpCmb_4chip.SelectedValue = "R" Or mpCmb_4chip.SelectedValue = "L" Then
                intCNT = intCNT + 1
                If intCNT >= 2 Then
                    MsgBox("RまたはLが複数選択済みです、一つのみ選択可能です", MsgBoxStyle.Information, "確認")
                    ANS_CR4.Text = Nothing
                    mpCmb_4chip.Focus()
                    Exit Sub
                End If
            End If
        Next

        Dim c As Int32
        For c = 0 To 2
            idCmb_4chip = "Cmb_4chip" + (c + 1).ToString
            mpCmb_4chip = CType(grpChip4.Controls(idCmb_4chip), System.Windows.Forms.ComboBox)
            ' Saved before the values are read, so the commit handler can later tell whether a
            ' picker moved away from what this result was computed from.
            intCmb_4chip_SAVEindex(c) = mpCmb_4chip.SelectedIndex

            '選択した項目によってデータをセットする
            If mpCmb_4chip.SelectedValue = "L" Then blnMEGA_FLG = True
            If mpCmb_4chip.SelectedValue = "R" Then
                CROM_DATA(c) = "."
                PPOINT1(c) = True
            ElseIf mpCmb_4chip.SelectedValue = "L" Then
                CROM_DATA(c) = "."
                PPOINT1(c) = True
            Else
                CROM_DATA(c) = mpCmb_4chip.SelectedValue
                PPOINT1(c) = False
            End If
        Next

        '一桁目が ”．” でなく、連続しているか？
        If PPOINT1(0) = False And PPOINT1(1) = False And PPOINT1(2) = False Then
            answer = Val(CROM_DATA(0) + CROM_DATA(1) + "E" + CROM_DATA(2))
        Else
            If blnMEGA_FLG = True Then
                answer = CDbl(CROM_DATA(0) + CROM_DATA(1) + CROM_DATA(2)) * dblMega
            Else
                answer = CDbl(CROM_DATA(0) + CROM_DATA(1) + CROM_DATA(2))
            End If
        End If

        ' Unit selection is the same as in AR_SUM; a value of 1e12 or more changes nothing.
        Select Case True
            Case (answer >= 0 And answer < 1000)
                ANS_CR4.Text = answer & "Ω"
            Case (answer >= 1000 And answer < dblMega)
                ANS_CR4.Text = answer / 1000 & "KΩ"
            Case (answer >= dblMega And answer < 1000000000)
                ANS_CR4.Text = answer / dblMega & "MΩ"
            Case (answer >= 1000000000 And answer < 1000000000000.0#)
                ANS_CR4.Text = answer / 1000000000 & "GΩ"
        End Select
    End Sub

    ''' <summary>
    ''' cmb_cipMODE index 0 is three-digit mode; this is the same index that hides or shows the
    ''' fourth picker, so the digits read match the pickers shown.
    ''' </summary>
    Private Sub CR4_SUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR4_SUM.Click
        If cmb_cipMODE.SelectedIndex = 0 Then
            CRSUM(sender, e)
        Else
            CR4SUM(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Four-digit counterpart of CRSUM: three digits plus an exponent, or all four positions read
    ''' as a decimal when one holds R or L.
    ''' </summary>
    Private Sub CR4SUM(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mpCmb_4chip As ComboBox
        Dim idCmb_4chip As String
        Dim i As Int32
        Dim answer As Double
        Dim blnMEGA_FLG As Boolean

        blnMEGA_FLG = False
        For i = 1 To 4
            idCmb_4chip = "Cmb_4chip" + i.ToString
            mpCmb_4chip = CType(grpChip4.Controls(idCmb_4chip), System.Windows.Forms.ComboBox)
            If mpCmb_4chip.SelectedIndex < 1 Then
                MsgBox("選択していない桁があります", MsgBoxStyle.Information, "確認")
                mpCmb_4chip.Focus()
                Exit Sub
            End If
        Next

        '双方の選択リストが、”同じリストならば「１」を加算していき、双方が同じ「１」以上ならエラー、処理を抜ける。
        Dim intCNT As Int32
        intCNT = 0
        '選択した色が、「Ｌ」または「Ｒ」印のものをチェックしてカウント上げ
        For i = 1 To 4
            idCmb_4chip = "Cmb_4chip" + i.ToString
            mpCmb_4chip = CType(grpChip4.Controls(idCmb_4chip), System.Windows.Forms.ComboBox)
            If mpCmb_4chip.SelectedValue = "R" Or mpCmb_4chip.SelectedValue = "L" Then
                intCNT = intCNT + 1
                If intCNT >= 2 Then
                    MsgBox("RまたはLが複数選択済みです、一つのみ選択可能です", MsgBoxStyle.Information, "確認")
                    ANS_CR4.Text = Nothing
                    mpCmb_4chip.Focus()
                    Exit Sub
                End If
            End If
        Next

        Dim c As Int32
        For c = 0 To 3
            idCmb_4chip = "Cmb_4chip" + (c + 1).ToString
            mpCmb_4chip = CType(grpChip4.Controls(idCmb_4chip), System.Windows.Forms.ComboBox)
            intCmb_4chip_SAVEindex(c) = mpCmb_4chip.SelectedIndex

            '選択した項目によってデータをセットする
            If mpCmb_4chip.SelectedValue = "L" Then blnMEGA_FLG = True
            If mpCmb_4chip.SelectedValue = "R" Then
                CR4OM_DATA(c) = "."
                PPOINT2(c) = True
            ElseIf mpCmb_4chip.SelectedValue = "L" Then
                CR4OM_DATA(c) = "."
                PPOINT2(c) = True
            Else
                CR4OM_DATA(c) = mpCmb_4chip.SelectedValue
                PPOINT2(c) = False
            End If
        Next

        '一桁目が ”．” でなく、連続しているか？
        If PPOINT2(0) = False And PPOINT2(1) = False And PPOINT2(2) = False And PPOINT2(3) = False Then
            answer = Val(CR4OM_DATA(0) + CR4OM_DATA(1) + CR4OM_DATA(2) + "E" + CR4OM_DATA(3))
        Else
            If blnMEGA_FLG = True Then
                answer = CDbl(CR4OM_DATA(0) + CR4OM_DATA(1) + CR4OM_DATA(2) + CR4OM_DATA(3)) * dblMega
            Else
                answer = CDbl(CR4OM_DATA(0) + CR4OM_DATA(1) + CR4OM_DATA(2) + CR4OM_DATA(3))
            End If
        End If

        Select Case True
            Case (answer >= 0 And answer < 1000)
                ANS_CR4.Text = answer & "Ω"
            Case (answer >= 1000 And answer < dblMega)
                ANS_CR4.Text = answer / 1000 & "KΩ"
            Case (answer >= dblMega And answer < 1000000000)
                ANS_CR4.Text = answer / dblMega & "MΩ"
            Case (answer >= 1000000000 And answer < 1000000000000.0#)
                ANS_CR4.Text = answer / 1000000000 & "GΩ"
        End Select
    End Sub

    Private Sub Cmb_4chip2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_4chip2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The picker number is the last character of the sender's name, so "Cmb_4chip3" maps to slot 2
    ''' of the saved indices. A committed pick that differs from the one used in the last
    ''' calculation clears the result. Before any calculation, all saved slots are 0, so any real
    ''' pick clears it.
    ''' </summary>
    Private Sub Cmb_4chip2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_4chip2.SelectionChangeCommitted, _
Cmb_4chip4.SelectionChangeCommitted, Cmb_4chip3.SelectionChangeCommitted, Cmb_4chip1.SelectionChangeCommitted
        Dim intidx As Int32
        ' sender is declared Object, so Name and SelectedIndex are resolved late-bound at run
        ' time.
        intidx = CInt(Microsoft.VisualBasic.Right(sender.Name, 1)) - 1
        If intCmb_4chip_SAVEindex(intidx) <> sender.SelectedIndex Then
            ANS_CR4.Text = Nothing
        End If
    End Sub

    Private Sub MENU_VERinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_VERinfo.Click
        frmVER_F.ShowDialog()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' InitializeComponent must run before any control is touched; the title then adds the
    ''' application's assembly version to the caption.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Text = "抵抗値読取 .net " + My.Application.Info.Version.ToString
    End Sub
    Private Sub FRMchk_jos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
    End Sub

    ''' <summary>
    ''' Index 0 hides the fourth chip picker and its label, and any other index shows them.
    ''' </summary>
    Private Sub cmb_cipMODE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_cipMODE.SelectedIndexChanged
        If cmb_cipMODE.SelectedIndex = 0 Then
            Cmb_4chip4.Visible = False
            Labcip4.Visible = False
        Else
            Cmb_4chip4.Visible = True
            Labcip4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reverse lookup into the 4-band display; the Boolean result is not used here.
    ''' </summary>
    Private Sub AC_COLOR4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AC_COLOR4.Click
        DISP_TEIKOtoColor(4)

    End Sub
    ''' <summary>
    ''' Reverse lookup: turns the typed value and unit into band digits plus a multiplier exponent
    ''' for the band control. Mode 5 fills three digit bands, any other mode two. The value is
    ''' rejected when it needs a nonzero digit past the bands, more than two fraction digits, or an
    ''' exponent above 9.
    ''' </summary>
    Private Function DISP_TEIKOtoColor(ByVal intCOLORmode As Int32) As Boolean

        Dim mpTXT As TextBox
        Dim mpCMB As ComboBox

        ' Mode 5 reads the 5-band text box and unit picker and writes to uCtrl5color; any other
        ' mode uses the 4-band set.
        If intCOLORmode = 5 Then
            mpTXT = txt5color
            mpCMB = cmbRtani5
        Else
            mpTXT = txt4color
            mpCMB = cmbRtani4
        End If
        Dim intCHK(4) As Int32

        '単位
        Dim longtani As Int64

        ' An empty or non-numeric entry shows a message, moves focus back and returns without
        ' touching either band control.
        If mpTXT.Text.Trim() = "" Then
            MsgBox("抵抗値が入力されていません。")
            mpTXT.Focus()
            Exit Function
        End If

        If Not IsNumeric(mpTXT.Text.Trim) Then
            MsgBox("数字以外文字が入力されています。")
            mpTXT.Focus()
            Exit Function
        End If

        ' Unit value 0–3 becomes a multiplier, so the text is converted to ohms before it is split
        ' into digits.
        Select Case CInt(mpCMB.SelectedValue.ToString)
            Case 0
                longtani = 1
            Case 1
                longtani = 1000
            Case 2
                longtani = dblMega
            Case 3
                longtani = 1000000000
        End Select
        Dim dblWORK As Double
        Dim strWORK As String
        Dim idxKTN_PO As Int32
        dblWORK = CDbl(mpTXT.Text.Trim) * longtani
        strWORK = dblWORK.ToString
        ' A position of 0 stands for "no decimal point"; a leading point cannot occur here,
        ' because Double.ToString writes "0.5" rather than ".5".
        idxKTN_PO = strWORK.IndexOf(".")
        If idxKTN_PO = -1 Then idxKTN_PO = 0
        If intCOLORmode = 5 Then
            ' Two or more integer digits with more than two fraction digits are rejected early,
            ' e.g. "12.345" has 6 - 2 = 4 > 3.
            If idxKTN_PO > 1 Then
                If (strWORK.Length - idxKTN_PO) > 3 Then
                    Call CHGerr(uCtrl5color)
                    Exit Function
                End If
            ElseIf idxKTN_PO > 0 Then
                '小数点以下がある場合
                Select Case idxKTN_PO
                    Case 1
                        '1桁
                        If strWORK.Length < 4 Then strWORK = "0" + strWORK
                End Select
            Else
                '小数点以下がない場合
                Select Case strWORK.Length
                    Case Is < 2
                        strWORK = "00" + strWORK
                    Case Is < 3
                        strWORK = "0" + strWORK
                End Select
            End If
        Else
            ' The 4-band path allows at most one fraction digit, e.g. "4.75" gives 4 - 1 = 3 > 2
            ' and is rejected.
            If idxKTN_PO > 0 Then
                If (strWORK.Length - idxKTN_PO) > 2 Then
                    Call CHGerr(uCtrl4color)
                    Exit Function
                Else
                    '小数点以下がある場合
                    Select Case idxKTN_PO
                        Case 1
                            '1桁
                            If (strWORK.Length) < 3 Then strWORK = "00" + strWORK
                        Case 2
                            '2桁
                            If (strWORK.Length) < 3 Then strWORK = "0" + strWORK
                    End Select
                End If
            Else
                '小数点以下がない場合
                Select Case strWORK.Length
                    ' A single digit becomes "05", so the bands are 0 and 5 with exponent 0.
                    Case Is < 2
                        strWORK = "0" + strWORK
                End Select
            End If
        End If
        ' cnt counts digits taken as bands, cntKETA counts fraction digits among them (-1 until a
        ' point is seen), and cnt_sairyookin counts zeros after the bands; intCHK gathers the band
        ' values.
        Dim chrAY As Char()
        Dim cnt As Int32
        chrAY = strWORK.ToCharArray()
        Dim cnt_sairyookin As Int32
        cnt_sairyookin = 0
        Dim cntKETA As Int32
        cntKETA = -1
        cnt = 0
        Dim idx As Int32
        If intCOLORmode = 5 Then
            For idx = 0 To chrAY.GetUpperBound(0)
                ' The first three digits become bands. Past them each zero adds one to the
                ' exponent, e.g. "4700" gives 4,7,0 and exponent 1. A nonzero digit there cannot
                ' be shown and ends with an error, e.g. "12.34" or "1.234".
                If cnt < 3 Then
                    If IsNumeric(chrAY(idx).ToString) Then
                        intCHK(cnt) = CInt(chrAY(idx).ToString)
                        If cntKETA > -1 Then cntKETA = cntKETA + 1
                        cnt = cnt + 1
                    Else
                        If chrAY(idx).ToString = "." Then cntKETA = 0
                    End If
                ElseIf chrAY(idx).ToString <> "." Then
                    If CInt(chrAY(idx).ToString) = 0 Then
                        cnt_sairyookin = cnt_sairyookin + 1
                    Else
                        Call CHGerr(uCtrl5color)
                        Exit Function
                    End If
                End If
            Next
            ' Each fraction digit taken as a band lowers the exponent by one, e.g. "04.7" has one
            ' and ends with exponent -1; an exponent above 9 or more than two fraction digits is
            ' rejected.
            If cntKETA > 0 Then cnt_sairyookin = cnt_sairyookin - cntKETA
            If cnt_sairyookin > 9 Or cntKETA > 2 Then
                Call CHGerr(uCtrl5color)
            Else
                ' Slot 3 carries the exponent, so the fourth band of the 5-band control becomes
                ' the multiplier.
                intCHK(3) = cnt_sairyookin
                uCtrl5color.MP4color1 = intCHK(0)
                uCtrl5color.MP4color2 = intCHK(1)
                uCtrl5color.MP4color3 = intCHK(2)
                uCtrl5color.MP4color4 = intCHK(3)
                uCtrl5color.MP4color5 = 99
            End If
        Else
            ' Two digits become bands, and later zeros raise the exponent, e.g. "4700" gives 4,7
            ' and exponent 2. A later nonzero digit is rejected only when no point was seen among
            ' the two band digits, e.g. "475".
            For idx = 0 To chrAY.GetUpperBound(0)
                If cnt < 2 Then
                    If IsNumeric(chrAY(idx).ToString) Then
                        intCHK(cnt) = CInt(chrAY(idx).ToString)
                        If cntKETA > -1 Then cntKETA = cntKETA + 1
                        cnt = cnt + 1
                    Else
                        If chrAY(idx).ToString = "." Then cntKETA = 0
                    End If
                ElseIf chrAY(idx).ToString <> "." Then
                    If CInt(chrAY(idx).ToString) = 0 Then
                        cnt_sairyookin = cnt_sairyookin + 1
                    Else
                        If cntKETA = -1 Then
                            Call CHGerr(uCtrl4color)
                            Exit Function
                        End If
                    End If
                End If
            Next
            ' E.g. "4.7" gives bands 4,7 with one fraction digit, so the exponent is -1, which is
            ' gold in the multiplier list.
            If cntKETA > 0 Then cnt_sairyookin = cnt_sairyookin - cntKETA
            If cnt_sairyookin > 9 Or cntKETA > 2 Then
                Call CHGerr(uCtrl4color)
            Else
                intCHK(2) = cnt_sairyookin
                uCtrl4color.MP4color1 = intCHK(0)
                uCtrl4color.MP4color2 = intCHK(1)
                uCtrl4color.MP4color3 = intCHK(2)
                uCtrl4color.MP4color4 = 99
            End If
        End If
    End Function
    ''' <summary>
    ''' Shared failure path for both band controls: it shows one message and sets all five band
    ''' properties to -99, including the fifth one on the 4-band control.
    ''' </summary>
    Private Sub CHGerr(ByVal obj As ctrl4color.ctrl4color)
        MsgBox("変換できない値です。")
        obj.MP4color1 = -99
        obj.MP4color2 = -99
        obj.MP4color3 = -99
        obj.MP4color4 = -99
        obj.MP4color5 = -99
    End Sub

    ''' <summary>
    ''' Reverse lookup into the 5-band display, using the 5-band text box and unit picker.
    ''' </summary>
    Private Sub AC_COLOR5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AC_COLOR5.Click
        DISP_TEIKOtoColor(5)

    End Sub

    Private Sub grpChip4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpChip4.Enter

    End Sub
End Class
