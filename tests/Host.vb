Imports DaikaHyoCalcPlugin

''' <summary>
''' Opens frmPlugin as the host program does, on small tables, and keeps every exception that the
''' form's events raise, so that a test can fail on it.
''' </summary>
Friend Module Host

    ''' <summary>
    ''' Exceptions that reach Application.ThreadException collect here; FormTest clears the list
    ''' before each test and asserts it is empty on dispose, so an error raised in a form event
    ''' fails the test that caused it.
    ''' </summary>
    Friend ReadOnly Errors As New List(Of Exception)
    ''' <summary>
    ''' FormTest deletes this file before each test, and a test may write it first to seed recorded
    ''' matches.
    ''' </summary>
    Friend ReadOnly PluginSettingFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PluginSetting.xml")
    ''' <summary>
    ''' The crane name appears twice: the combo test expects one item fewer than this array holds,
    ''' and Suryo tells the two rows apart by index.
    ''' </summary>
    Friend ReadOnly LineItemNames() As String = {"土木一般世話役", "とび工", "特殊作業員", "普通作業員", "生コンクリート", "油圧式鋼管圧入引抜機損料", "リバースサーキュレーションドリル損料", "クローラクレーン運転", "クローラクレーン運転", "バックホウ運転", "諸雑費"}

    ''' <summary>
    ''' A module constructor runs once, before the first use of a Host member, so the handler is
    ''' attached a single time for the whole run.
    ''' </summary>
    Sub New()
        AddHandler Application.ThreadException, Sub(sender, e) Errors.Add(e.Exception)
    End Sub

    ''' <summary>
    ''' Starts empty; OK adds rows keyed by SekoItemID, PluginName and ItemName, and passing the
    ''' same table to Open again lets a test check restoring.
    ''' </summary>
    Friend Function NewSettingValue() As DataTable
        Dim table As New DataTable("SettingValue")
        table.Columns.Add("SekoItemID", GetType(Integer))
        table.Columns.Add("PluginName", GetType(String))
        table.Columns.Add("ItemName", GetType(String))
        table.Columns.Add("Value", GetType(String))
        Return table
    End Function

    ''' <summary>
    ''' Every line item starts with Suryo 5.
    ''' </summary>
    Friend Function Open(Optional ByVal settingValue As DataTable = Nothing, Optional ByVal names() As String = Nothing) As frmPlugin
        Dim sekoItem As New DataTable("SekoItem")
        sekoItem.Columns.Add("SekoItemID", GetType(Integer))
        sekoItem.Columns.Add("Name", GetType(String))
        sekoItem.Columns.Add("Tani", GetType(String))
        sekoItem.Columns.Add("SekisanSuryo", GetType(Integer))
        sekoItem.Rows.Add(1, "場所打ち杭", "本", 1)
        Dim lineItem As New DataTable("SekoLineItem")
        lineItem.Columns.Add("SekoLineItemID", GetType(Integer))
        lineItem.Columns.Add("SekoItemID", GetType(Integer))
        lineItem.Columns.Add("SortID", GetType(Integer))
        lineItem.Columns.Add("Name", GetType(String))
        lineItem.Columns.Add("Kikaku", GetType(String))
        lineItem.Columns.Add("Tani", GetType(String))
        lineItem.Columns.Add("Suryo", GetType(Decimal))
        ' Nothing means the default names; each row gets a 1-based ID and SortID from its position
        ' and belongs to SekoItemID 1.
        names = If(names, LineItemNames)
        For i As Integer = 0 To names.Length - 1
            lineItem.Rows.Add(i + 1, 1, i + 1, names(i), "", "", 5D)
        Next
        Dim form As New frmPlugin
        form.SekoItem = sekoItem
        form.SekoLineItem = lineItem
        ' The edit table is a separate copy, so tests can see calculated quantities land there
        ' while SekoLineItem keeps 5.
        form.SekoLineItemEditTable = lineItem.Copy
        form.SettingValue = If(settingValue, NewSettingValue())
        form.SekoItemID = 1
        form.SekisanSuryo = 1
        form.Show()
        ' Runs the messages queued by Show before a test touches the controls.
        Application.DoEvents()
        Return form
    End Function

    Friend Sub ClickNext(ByVal form As frmPlugin, ByVal times As Integer)
        For i As Integer = 1 To times
            form.btnNext.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Types text into the box as a user does, and leaves it.
    ''' </summary>
    Friend Sub TypeInto(ByVal box As ucNumericEditBox, ByVal text As String)
        ' Focusing first and then moving on makes the box lose focus as a user would, so the
        ' form's leave and validation handling sees the new text.
        box.Focus()
        box.Text = text
        box.FindForm.SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' index counts matches in edit-table order: 0 returns the first row with that name, 1 the
    ''' second, as for the crane rows; too few matches throw.
    ''' </summary>
    Friend Function Suryo(ByVal form As frmPlugin, ByVal name As String, Optional ByVal index As Integer = 0) As Decimal
        For Each row As DataRow In form.SekoLineItemEditTable.Rows
            If row("Name").Equals(name) Then
                If index = 0 Then Return CDec(row("Suryo"))
                index -= 1
            End If
        Next
        Throw New ArgumentException(name)
    End Function

End Module

''' <summary>
''' Each test starts with no recorded matches, and fails on any exception that the form raised.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Public Sub New()
        IO.File.Delete(PluginSettingFile)
        Errors.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to an array because closing one removes it from
        ' Application.OpenForms during the loop; errors raised while closing are still counted.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray
            form.Close()
        Next
        Assert.Empty(Errors)
    End Sub

End Class
