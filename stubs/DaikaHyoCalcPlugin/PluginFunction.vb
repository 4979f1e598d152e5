' Stand-in for the functions of the host program's plug-in library (DaikaHyoCalcPlugin), which
' cannot be had. Written from their callers in src/, each does its work on the tables it is handed.
Imports Janus.Windows.GridEX

Namespace DaikaHyoCalcPlugin

    ''' <summary>
    ''' The items that a plug-in matches to the cost sheet's line items.
    ''' </summary>
    Public Class PluginCompare
        Public Enum 人件費
            土木一般世話役
            とび工
            特殊作業員
            普通作業員
        End Enum

        Public Enum 材料費
            生コンクリート
        End Enum

        Public Enum 運転単価
            油圧式鋼管圧入引抜機損料
            リバースサーキュレーションドリル損料
            クローラクレーン運転
            バックホウ運転
        End Enum
    End Class

    ''' <summary>
    ''' The recorded matches: Compare is a PluginCompare key ("人件費.とび工"), ItemName the line
    ''' item matched to it.
    ''' </summary>
    Public Class dstPluginSetting
        Inherits DataSet

        Public ReadOnly PluginSetting As DataTable

        Public Sub New()
            PluginSetting = Tables.Add("PluginSetting")
            PluginSetting.Columns.Add("Compare", GetType(String))
            PluginSetting.Columns.Add("ItemName", GetType(String))
            PluginSetting.PrimaryKey = New DataColumn() {PluginSetting.Columns("Compare")}
        End Sub
    End Class

    Public Module modStdFunction

        ''' <summary>
        ''' A null field becomes its column type's empty value.
        ''' </summary>
        Public Sub OrValidate(ByVal row As DataRow)
            For Each column As DataColumn In row.Table.Columns
                If row.IsNull(column) Then
                    row(column) = If(column.DataType.IsValueType, Activator.CreateInstance(column.DataType), "")
                End If
            Next
        End Sub

    End Module

    Public Module modPluginFunction

        ''' <summary>
        ''' The plug-in settings file, beside the running program.
        ''' </summary>
        Private ReadOnly Property PluginSettingFile As String
            Get
                Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PluginSetting.xml")
            End Get
        End Property

        Public Sub ReadPluginSetting(ByVal dst As dstPluginSetting)
            If IO.File.Exists(PluginSettingFile) Then dst.ReadXml(PluginSettingFile)
        End Sub

        Public Sub WritePluginSetting(ByVal dst As dstPluginSetting)
            dst.WriteXml(PluginSettingFile)
        End Sub

        Private Function CompareKey(ByVal key As [Enum]) As String
            Return key.GetType.Name & "." & key.ToString
        End Function

        ''' <summary>
        ''' Fills cmb with the distinct Names of the line items that the grid shows, in its order,
        ''' and selects the item recorded for key, else the first Name that holds key's own name.
        ''' </summary>
        Public Sub SetComboBox(ByVal dst As dstPluginSetting, ByVal grid As ucGridEx, ByVal cmb As ucComboBox, ByVal key As [Enum])
            Dim names As New List(Of String)
            For Each item As DataRowView In CType(grid.DataSource, DataView)
                If Not names.Contains(item("Name").ToString) Then names.Add(item("Name").ToString)
            Next
            cmb.Items.Clear()
            For Each name As String In names
                cmb.Items.Add(name, name)
            Next
            Dim recorded As DataRow = dst.PluginSetting.Rows.Find(CompareKey(key))
            If recorded IsNot Nothing AndAlso names.Contains(recorded("ItemName").ToString) Then
                cmb.SelectedIndex = names.IndexOf(recorded("ItemName").ToString)
            Else
                cmb.SelectedIndex = names.FindIndex(Function(name) name.Contains(key.ToString))
            End If
        End Sub

        Public Sub RecordComboBox(ByVal dst As dstPluginSetting, ByVal cmb As ucComboBox, ByVal key As [Enum])
            Dim recorded As DataRow = dst.PluginSetting.Rows.Find(CompareKey(key))
            If recorded Is Nothing Then
                dst.PluginSetting.Rows.Add(CompareKey(key), cmb.Text)
            Else
                recorded("ItemName") = cmb.Text
            End If
        End Sub

        Public Sub UpDateSekoLineItem(ByVal table As DataTable, ByVal grid As ucGridEx, ByVal itemName As String, ByVal quantity As Decimal)
            UpDateSekoLineItemSelectRow(table, grid, itemName, quantity, 0)
        End Sub

        ''' <summary>
        ''' Sets Suryo of the index-th (0-based, in the grid's order) line item named itemName; an
        ''' empty or unknown name changes nothing.
        ''' </summary>
        Public Sub UpDateSekoLineItemSelectRow(ByVal table As DataTable, ByVal grid As ucGridEx, ByVal itemName As String, ByVal quantity As Decimal, ByVal index As Integer)
            If String.IsNullOrEmpty(itemName) Then Exit Sub
            For Each item As DataRowView In New DataView(table, "", grid.SortID, DataViewRowState.CurrentRows)
                If item("Name").ToString = itemName Then
                    If index = 0 Then
                        item.Row("Suryo") = quantity
                        Exit Sub
                    End If
                    index -= 1
                End If
            Next
        End Sub

        Public Function GetSettingValueRow(ByVal SettingValue As DataTable, ByVal pluginName As String) As DataRow()
            Dim rows As New List(Of DataRow)
            For Each row As DataRow In SettingValue.Rows
                If row("PluginName").ToString = pluginName Then rows.Add(row)
            Next
            Return rows.ToArray
        End Function

        ''' <summary>
        ''' Updates the Value of the row in rows with that ItemName, else adds a row to SettingValue.
        ''' </summary>
        Public Sub RecordSettingValue(ByVal SettingValue As DataTable, ByVal rows() As DataRow, ByVal pluginName As String, ByVal itemName As String, ByVal value As String, ByVal sekoItemID As Integer)
            For Each row As DataRow In rows
                If row("ItemName").ToString = itemName Then
                    row("Value") = value
                    Exit Sub
                End If
            Next
            Dim newRow As DataRow = SettingValue.NewRow
            newRow("SekoItemID") = sekoItemID
            newRow("PluginName") = pluginName
            newRow("ItemName") = itemName
            newRow("Value") = value
            SettingValue.Rows.Add(newRow)
        End Sub

        ''' <summary>
        ''' The loading row's cells show the Name of the SekoItem that its SekoItemID names.
        ''' </summary>
        Public Sub grdSekoLineItem_LoadingRow(ByVal SekoItem As DataTable, ByVal e As RowLoadEventArgs)
            Dim item As DataRowView = TryCast(e.Row.DataBoundItem, DataRowView)
            If item Is Nothing Then Exit Sub
            For Each seko As DataRow In SekoItem.Rows
                If seko("SekoItemID").Equals(item("SekoItemID")) Then
                    For Each cell As DataGridViewCell In e.Row.Cells
                        cell.ToolTipText = seko("Name").ToString
                    Next
                End If
            Next
        End Sub

    End Module

End Namespace
