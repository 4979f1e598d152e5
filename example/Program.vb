' Example host: stands in for the host program, the cost-estimating program that loads this
' plug-in and cannot be had here. It does the host's part and no more: it reads a cost sheet
' from FILE (an XML data set), opens the plug-in on it, and on OK writes the quantities back.
Module Program

    Sub Main(ByVal args() As String)
        Dim data As New DataSet("CostSheet")
        Dim sekoItem As DataTable = data.Tables.Add("SekoItem")
        sekoItem.Columns.Add("SekoItemID", GetType(Integer))
        sekoItem.Columns.Add("Name", GetType(String))
        sekoItem.Columns.Add("Tani", GetType(String))
        sekoItem.Columns.Add("SekisanSuryo", GetType(Integer))
        Dim lineItem As DataTable = data.Tables.Add("SekoLineItem")
        lineItem.Columns.Add("SekoLineItemID", GetType(Integer))
        lineItem.Columns.Add("SekoItemID", GetType(Integer))
        lineItem.Columns.Add("SortID", GetType(Integer))
        lineItem.Columns.Add("Name", GetType(String))
        lineItem.Columns.Add("Kikaku", GetType(String))
        lineItem.Columns.Add("Tani", GetType(String))
        lineItem.Columns.Add("Suryo", GetType(Decimal))
        lineItem.PrimaryKey = New DataColumn() {lineItem.Columns("SekoLineItemID")}
        Dim settingValue As DataTable = data.Tables.Add("SettingValue")
        settingValue.Columns.Add("SekoItemID", GetType(Integer))
        settingValue.Columns.Add("PluginName", GetType(String))
        settingValue.Columns.Add("ItemName", GetType(String))
        settingValue.Columns.Add("Value", GetType(String))
        data.ReadXml(args(0))

        Dim form As New ReverseCirculation.frmPlugin
        form.SekoItem = sekoItem
        form.SekoLineItem = lineItem
        form.SekoLineItemEditTable = lineItem.Copy
        form.SettingValue = settingValue
        form.SekoItemID = sekoItem.Rows(0)("SekoItemID")
        form.SekisanSuryo = sekoItem.Rows(0)("SekisanSuryo")
        If form.ShowDialog() <> DialogResult.OK Then Return

        lineItem.Merge(form.SekoLineItemEditTable)
        data.WriteXml(args(0))
        For Each row As DataRow In lineItem.Rows
            Console.WriteLine(String.Join(vbTab, row("Name"), row("Kikaku"), row("Suryo"), row("Tani")))
        Next
    End Sub

End Module
