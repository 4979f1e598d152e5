' Implements a step-by-step form that gathers labour, material and machine-rate selections, then
' computes coefficients and quantities for reverse-circulation piles. Load sets up the combos,
' fills the d1 lookup table and restores saved inputs. Change handlers on method, length band and
' diameter keep the coefficient boxes current. Showing the final grid step runs CalcSekoSuryo,
' which computes d1 and the coefficients before the line-item quantities that read them, and
' writes results into SekoLineItemEditTable through UpDateSekoLineItem.
Imports DaikaHyoCalcPlugin
Imports DaikaHyoCalcPlugin.modPluginFunction
Imports DaikaHyoCalcPlugin.modStdFunction

Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    ''' <summary>
    ''' The grid is bound and settings are read before SetComboBox links each combo to a grid item,
    ''' and the d1 table is filled before saved values are restored.
    ''' </summary>
    Private Sub frmPlugin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-----------------------------------------------------
        '           Do not alter this section 
        '-----------------------------------------------------
        Me.MinimumSize = Me.Size
        ' Setting both minimum and maximum to the designed size keeps the form from being resized.
        Me.MaximumSize = Me.Size
        ' With tabs hidden, the only way to move between steps is Back and Next.
        tabStep.ShowTabs = False
        tabMessage.ShowTabs = False


        Me.Plugin = New ReverseCirculation.Plugin

        '-----------------------------------------------------
        '           Modify here
        '-----------------------------------------------------

        Me.Text = Me.Plugin.Name

        tabStep.InitPageRecord()

        grdSekoLineItem.SetDataBinding(SekoLineItemEditTable.DefaultView, Nothing)

        ReadPluginSetting(DstPluginSetting1)

        '人件費
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbSewayaku, PluginCompare.人件費.土木一般世話役)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbTobi, PluginCompare.人件費.とび工)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)
        '材料費
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbSoftConcrete, PluginCompare.材料費.生コンクリート)
        '運転単価
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbPressDrawingMachine, PluginCompare.運転単価.油圧式鋼管圧入引抜機損料)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbReverseCirculation, PluginCompare.運転単価.リバースサーキュレーションドリル損料)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbCrawlerCrane, PluginCompare.運転単価.クローラクレーン運転)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbBackhoe, PluginCompare.運転単価.バックホウ運転)

        '工法
        cmbConstructionMethod.Items.Clear()
        ' Each item pairs display text with a code, and CalcGamma, CalcEpsilon2 and CalcSewayaku
        ' branch on that code "A" or "B" through SelectedValue.
        cmbConstructionMethod.Items.Add("Ａ工法", "A")
        cmbConstructionMethod.Items.Add("Ｂ工法", "B")
        ' Setting SelectedIndex raises SelectedIndexChanged, so the calculation handlers already
        ' run during load.
        cmbConstructionMethod.SelectedIndex = 0
        '杭長Ｌ１
        cmbLength.Items.Clear()
        ' The value is the lower bound of the L1 band and equals an L1 key in the d1 table, which
        ' CalcD1 matches against.
        cmbLength.Items.Add("　０＜Ｌ１≦１０", 0)
        cmbLength.Items.Add("１０＜Ｌ１≦２０", 10)
        cmbLength.Items.Add("２０＜Ｌ１≦３０", 20)
        cmbLength.Items.Add("３０＜Ｌ１≦４０", 30)
        cmbLength.Items.Add("４０＜Ｌ１≦５０", 40)
        cmbLength.Items.Add("５０＜Ｌ１≦６０", 50)
        cmbLength.Items.Add("６０＜Ｌ１≦７０", 60)
        cmbLength.SelectedIndex = 0

        ' The rows are added before saved settings are applied, so a restored cmbLength selection
        ' can find its row.
        SetReverseCirculationData()

        '--------------SuryoTantaTable save data to design SettingValueRow------
        SettingValueRow = GetSettingValueRow(SettingValue, Plugin.PluginName)
        For Each dr As DataRow In SettingValueRow
            DaikaHyoCalcPlugin.modStdFunction.OrValidate(dr)
            ' Each saved row is matched to a control by its Name. Combos are restored through Text
            ' (the display string) and numeric boxes through Value, and any other name is ignored.
            Select Case dr("ItemName")
                Case cmbConstructionMethod.Name
                    cmbConstructionMethod.Text = dr("Value")
                Case cmbLength.Name
                    cmbLength.Text = dr("Value")
                Case numD.Name
                    numD.Value = dr("Value")
                Case numL.Name
                    numL.Value = dr("Value")


            End Select
        Next  'End for each

    End Sub

    ''' <summary>
    ''' Row formatting is delegated to the shared plugin routine together with SekoItem.
    ''' </summary>
    Private Sub grdSekoLineItem_LoadingRow(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdSekoLineItem.LoadingRow
        '-----------------------------------------------------
        '           Do not alter this
        '-----------------------------------------------------
        DaikaHyoCalcPlugin.modPluginFunction.grdSekoLineItem_LoadingRow(SekoItem, e)
    End Sub

    ''' <summary>
    ''' Adds one row per L1 band, and its columns hold d1 for the diameter classes 800, 1100, 1400
    ''' and 1700.
    ''' </summary>
    Private Sub SetReverseCirculationData()
        SetD1DataTable(0, 0.51, 0.55, 0.59, 0.63)
        SetD1DataTable(10, 0.69, 0.81, 0.93, 1.05)
        SetD1DataTable(20, 0.87, 1.07, 1.27, 1.47)
        SetD1DataTable(30, 1.05, 1.33, 1.61, 1.9)
        SetD1DataTable(40, 1.23, 1.59, 1.96, 2.32)
        SetD1DataTable(50, 1.41, 1.85, 2.3, 2.74)
        SetD1DataTable(60, 1.59, 2.11, 2.64, 3.16)

    End Sub

    ''' <summary>
    ''' Adding the same Length twice would create duplicate keys, and CalcD1 would then use
    ''' whichever matching row Select puts first.
    ''' </summary>
    Private Sub SetD1DataTable(ByVal Length As Integer, ByVal D800 As Decimal, ByVal D1100 As Decimal, ByVal D1400 As Decimal, ByVal D1700 As Decimal)
        Dim drD1 As dstReverseCirculation.d1Row
        drD1 = DstReverseCirculation1.d1.NewRow
        drD1.L1 = Length
        drD1.D800 = D800
        drD1.D1100 = D1100
        drD1.D1400 = D1400
        drD1.D1700 = D1700
        DstReverseCirculation1.d1.Rows.Add(drD1)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        tabStep.PrevPage()
    End Sub

    ''' <summary>
    ''' Advances along a fixed order: labour, material, machine rates, calculation and result grid.
    ''' On the last step it does nothing.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Select Case tabStep.SelectedTab.Name
            Case tabJinkenhi.Name
                tabStep.SelectedTab = tabZairyohi

            Case tabZairyohi.Name
                tabStep.SelectedTab = tabUntentanka

            Case tabUntentanka.Name
                tabStep.SelectedTab = tabCalc

            Case tabCalc.Name
                tabStep.SelectedTab = tabShowGrid

            Case tabShowGrid.Name
                'Do nothing

        End Select

    End Sub

    Private Sub ResetStepMessage()
        lblStep1.ForeColor = Color.Gray
        lblStep2.ForeColor = Color.Gray
        lblStep3.ForeColor = Color.Gray
        lblStep4.ForeColor = Color.Gray
        lblStep5.ForeColor = Color.Gray
        lblStep6.ForeColor = Color.Gray
    End Sub

    ''' <summary>
    ''' Grays all step labels, then highlights the current one and sets the buttons. Back is off on
    ''' the first step, and only the result step turns Next off and OK on.
    ''' </summary>
    Private Sub tabStep_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabStep.SelectedTabChanged
        ResetStepMessage()

        Select Case tabStep.SelectedTab.Name
            Case tabJinkenhi.Name
                lblStep1.ForeColor = System.Drawing.SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = False
                btnNext.Enabled = True

            Case tabZairyohi.Name
                lblStep2.ForeColor = System.Drawing.SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True

            Case tabUntentanka.Name
                lblStep3.ForeColor = System.Drawing.SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True

            Case tabCalc.Name
                lblStep4.ForeColor = System.Drawing.SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True

            Case tabShowGrid.Name
                lblStep5.ForeColor = System.Drawing.SystemColors.ControlText
                btnOK.Enabled = True
                btnBack.Enabled = True
                btnNext.Enabled = False
                ' Quantities are recalculated each time the result step is shown, so edits made on
                ' earlier steps are picked up.
                CalcSekoSuryo()

        End Select

    End Sub

    ''' <summary>
    ''' d1 and the coefficients must be computed first, because the line-item calculations read
    ''' numd1, numGamma and the other boxes.
    ''' </summary>
    Private Sub CalcSekoSuryo()
        CalcD1()

        CalcGamma()
        CalcDelta()
        CalcEpsilon1()
        CalcEpsilon2()
        CalcQ()

        CalcSewayaku()
        CalcTokushuSagyoin()
        CalcTobi()
        CalcFutsuSagyoin()
        CalcSoftConcrete()

        CalcPressDrawingMachine()
        CalcReverseCirculation()
        CalcCrawlerCrane1()
        CalcCrawlerCrane2()
        CalcBackhoe()
    End Sub

    ''' <summary>
    ''' The method affects gamma, both epsilons and the line items, so these are recomputed; d1,
    ''' delta and Q don't depend on it.
    ''' </summary>
    Private Sub cmbConstructionMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConstructionMethod.SelectedIndexChanged
        CalcGamma()
        CalcEpsilon1()
        CalcEpsilon2()
        CalcSewayaku()
        CalcTokushuSagyoin()
        CalcTobi()
        CalcFutsuSagyoin()
        CalcPressDrawingMachine()
        CalcReverseCirculation()
        CalcCrawlerCrane1()
        CalcCrawlerCrane2()
        CalcBackhoe()
    End Sub

    Private Sub cmbLength_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLength.SelectedIndexChanged
        CalcD1()
    End Sub

    ''' <summary>
    ''' The diameter selects d1's column and the coefficient thresholds. Q is not recomputed here,
    ''' only on numL changes or in CalcSekoSuryo.
    ''' </summary>
    Private Sub numD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numD.ValueChanged
        CalcD1()
        CalcGamma()
        CalcDelta()
        CalcEpsilon1()
        CalcEpsilon2()
    End Sub

    ''' <summary>
    ''' With no length band selected, d1 falls back to 1.
    ''' </summary>
    Private Sub CalcD1()
        If IsNothing(cmbLength.SelectedValue) Then
            numd1.Value = 1
            Exit Sub
        End If
        Dim drs() As dstReverseCirculation.d1Row
        ' Rows with L1 at or above the band's lower bound are sorted ascending, so drs(0) is the
        ' band's own row; for example, band value 20 yields the row with L1 = 20.
        drs = DstReverseCirculation1.d1.Select("L1 >= " & cmbLength.SelectedValue, "L1 ASC")
        If drs.Length > 0 Then
            ' Cases are tested top down, so D picks the largest class not above it. For example, D
            ' = 1500 in band 20 gives D1400 = 1.27, and any D below 1100 uses D800.
            Select Case numD.Value
                Case Is >= 1700
                    numd1.Value = drs(0)("D1700")
                Case Is >= 1400
                    numd1.Value = drs(0)("D1400")
                Case Is >= 1100
                    numd1.Value = drs(0)("D1100")
                Case Else
                    numd1.Value = drs(0)("D800")
            End Select
        Else
            numd1.Value = 1
        End If
    End Sub

    Private Sub CalcGamma()
        ' Any other or missing method leaves numGamma unchanged.
        Select Case cmbConstructionMethod.SelectedValue
            Case "A"
                numGamma.Value = 1
            Case "B"
                ' Here D = 1400 counts as the smaller class (1.7), while CalcDelta and
                ' CalcEpsilon2 already give 1400 the larger-class value.
                If numD.Value <= 1400 Then
                    numGamma.Value = 1.7
                Else
                    numGamma.Value = 1.47
                End If
        End Select
    End Sub

    Private Sub CalcDelta()
        If numD.Value < 1400 Then
            numDelta.Value = 0.7
        Else
            numDelta.Value = 0.8
        End If
    End Sub

    Private Sub CalcEpsilon1()
        ' Stays constant whatever the method or diameter.
        numEpsilon1.Value = 0.99
    End Sub

    Private Sub CalcEpsilon2()
        Select Case cmbConstructionMethod.SelectedValue
            Case "A"

                If numD.Value < 1400 Then
                    numEpsilon2.Value = 0.99
                Else
                    numEpsilon2.Value = 0.68
                End If
            ' Method B, or no selection, gives 1.
            Case Else
                numEpsilon2.Value = 1
        End Select
    End Sub

    Private Sub numL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numL.ValueChanged
        CalcQ()
    End Sub

    Private Sub CalcQ()
        ' Computes the circle area from D in millimetres converted to metres, then multiplies by L
        ' and (1 + numK). For example, D = 1000, L = 10 and K = 0.2 give 0.7854 × 1 × 10 × 1.2 ≈
        ' 9.42.
        numQ.Value = Math.PI / 4 * ((numD.Value / 1000) ^ 2) * numL.Value * (1 + numK.Value)
    End Sub

    Private Sub CalcSewayaku()
        Dim P1 As Integer
        ' Both branches give P1 = 1, so the method does not change this quantity.
        Select Case cmbConstructionMethod.SelectedValue
            Case "A"
                P1 = 1
            Case Else
                P1 = 1
        End Select
        ' Quantity = gamma × d1 × P1 × SekisanSuryo / StdSuryo, converted to Single and written to
        ' the line item named in cmbSewayaku. For example, gamma 1.7, d1 1.27 and a ratio of 10
        ' give 21.59.
        DaikaHyoCalcPlugin.modPluginFunction.UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSewayaku.Text, CSng(numGamma.Value * numd1.Value * P1 * SekisanSuryo / StdSuryo))
    End Sub

End Class
