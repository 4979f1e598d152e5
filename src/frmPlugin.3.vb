' Fills quantities for labour, concrete and machine line items from the form's numeric inputs, and
' saves the form's choices when OK is clicked. Each Calc method builds one quantity, scales it by
' SekisanSuryo / StdSuryo, and passes it with the selected combo text to UpDateSekoLineItem or
' UpDateSekoLineItemSelectRow, which write into SekoLineItemEditTable shown in grdSekoLineItem.
' btnOK_Click records combo selections and input values into the setting stores, then writes
' DstPluginSetting1.
Imports DaikaHyoCalcPlugin

Partial Public Class frmPlugin
    Inherits FormEx

#Region "人工"

    Private Sub CalcTokushuSagyoin()
        ' The factor scales numGamma × numd1; here both branches give 1, so the construction
        ' method does not change this quantity.
        Dim MultiplyingFactor As Integer
        Select Case cmbConstructionMethod.SelectedValue
            Case "A"
                MultiplyingFactor = 1
            Case Else
                MultiplyingFactor = 1
        End Select
        ' The result is proportional to SekisanSuryo relative to StdSuryo: for example numGamma 2,
        ' numd1 3, SekisanSuryo 10 and StdSuryo 5 give 2 × 3 × 1 × 10 / 5 = 12.
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTokushuSagyoin.Text, (numGamma.Value * numd1.Value * MultiplyingFactor * SekisanSuryo) / StdSuryo)
    End Sub
    Private Sub CalcTobi()
        Dim MultiplyingFactor As Integer
        Select Case cmbConstructionMethod.SelectedValue
            Case "A"
                MultiplyingFactor = 2
            Case Else
                MultiplyingFactor = 2
        End Select
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTobi.Text, (numGamma.Value * numd1.Value * MultiplyingFactor * SekisanSuryo) / StdSuryo)
    End Sub
    Private Sub CalcFutsuSagyoin()
        Dim MultiplyingFactor As Integer
        ' Only method "A" doubles the quantity: with numGamma 2, numd1 3, SekisanSuryo 10 and
        ' StdSuryo 5, "A" gives 24 and any other value gives 12.
        Select Case cmbConstructionMethod.SelectedValue
            Case "A"
                MultiplyingFactor = 2
            Case Else
                MultiplyingFactor = 1
        End Select
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbFutsuSagyoin.Text, (numGamma.Value * numd1.Value * MultiplyingFactor * SekisanSuryo) / StdSuryo)
    End Sub

#End Region

#Region "杭"

    Private Sub CalcSoftConcrete()
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSoftConcrete.Text, numQ.Value * SekisanSuryo / StdSuryo)
    End Sub

#End Region

#Region "運転単価"

    Private Sub CalcPressDrawingMachine()
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbPressDrawingMachine.Text, (1.51 * numGamma.Value * numd1.Value * SekisanSuryo) / StdSuryo)
    End Sub
    Private Sub CalcReverseCirculation()
        ' Same as the press-drawing formula but also multiplied by numDelta.
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbReverseCirculation.Text, (1.51 * numGamma.Value * numDelta.Value * numd1.Value * SekisanSuryo) / StdSuryo)
    End Sub
    Private Sub CalcCrawlerCrane1()
        ' Both crawler-crane methods use the same combo text; the last argument picks row 0 here
        ' and row 1 in CalcCrawlerCrane2, and the two rows differ only by numEpsilon1 versus
        ' numEpsilon2.
        UpDateSekoLineItemSelectRow(SekoLineItemEditTable, grdSekoLineItem, cmbCrawlerCrane.Text, (numGamma.Value * numEpsilon1.Value * numd1.Value * SekisanSuryo) / StdSuryo, 0)
    End Sub
    Private Sub CalcCrawlerCrane2()
        UpDateSekoLineItemSelectRow(SekoLineItemEditTable, grdSekoLineItem, cmbCrawlerCrane.Text, (numGamma.Value * numEpsilon2.Value * numd1.Value * SekisanSuryo) / StdSuryo, 1)
    End Sub
    Private Sub CalcBackhoe()
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbBackhoe.Text, (1.09 * numGamma.Value * numDelta.Value * numd1.Value * SekisanSuryo) / StdSuryo)
    End Sub

#End Region

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each combo selection is stored under its matching PluginCompare category entry.
        RecordComboBox(DstPluginSetting1, cmbSewayaku, PluginCompare.人件費.土木一般世話役)
        RecordComboBox(DstPluginSetting1, cmbTobi, PluginCompare.人件費.とび工)
        RecordComboBox(DstPluginSetting1, cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        RecordComboBox(DstPluginSetting1, cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)

        RecordComboBox(DstPluginSetting1, cmbSoftConcrete, PluginCompare.材料費.生コンクリート)

        RecordComboBox(DstPluginSetting1, cmbPressDrawingMachine, PluginCompare.運転単価.油圧式鋼管圧入引抜機損料)
        RecordComboBox(DstPluginSetting1, cmbReverseCirculation, PluginCompare.運転単価.リバースサーキュレーションドリル損料)
        RecordComboBox(DstPluginSetting1, cmbCrawlerCrane, PluginCompare.運転単価.クローラクレーン運転)
        RecordComboBox(DstPluginSetting1, cmbBackhoe, PluginCompare.運転単価.バックホウ運転)

        ' Free-form inputs are stored by control name under the plugin name and SekoItemID;
        ' numeric values are converted to text with CStr.
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, cmbConstructionMethod.Name, cmbConstructionMethod.Text, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, cmbLength.Name, cmbLength.Text, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, numD.Name, CStr(numD.Value), SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, numL.Name, CStr(numL.Value), SekoItemID)
        ' Runs after every RecordComboBox call, so all combo selections are in DstPluginSetting1
        ' before it is written.
        WritePluginSetting(DstPluginSetting1)
    End Sub
End Class
