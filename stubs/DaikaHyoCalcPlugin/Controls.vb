' Stand-in for the controls of the host program's plug-in library (DaikaHyoCalcPlugin), which
' cannot be had. Written from their callers in src/, each on the nearest System.Windows.Forms
' control, with the properties that the designer sets.
Imports System.ComponentModel
Imports Janus.Windows.UI.Tab

Namespace DaikaHyoCalcPlugin

    ''' <summary>
    ''' The plug-in form's base. With KeyPreview on, MoveFocusNextKey moves the focus to the next
    ''' control and MoveFocusPrevKey to the previous one.
    ''' </summary>
    Public Class FormEx
        Inherits Form

        Public Property MoveFocusNextKey As Keys
        Public Property MoveFocusPrevKey As Keys

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyData = MoveFocusNextKey OrElse e.KeyData = MoveFocusPrevKey Then
                SelectNextControl(ActiveControl, e.KeyData = MoveFocusNextKey, True, True, True)
                e.Handled = True
            End If
        End Sub
    End Class

    ''' <summary>
    ''' A tab control that records the pages shown, so that PrevPage goes back the way it came.
    ''' </summary>
    Public Class ucTab
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs)

        ''' <summary>
        ''' Office2007ColorScheme and VisualStyle are only stored in this stub, and nothing here
        ''' draws with them, whereas in the Janus controls these settings choose the colours and
        ''' drawing style.
        ''' </summary>
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As TabVisualStyle

        Private ReadOnly PageRecord As New List(Of TabPage)
        Private Initializing As Boolean
        Private GoingBack As Boolean
        Private _ShowTabs As Boolean = True

        Public Property ShowTabs As Boolean
            Get
                Return _ShowTabs
            End Get
            Set(ByVal value As Boolean)
                _ShowTabs = value
                If Not value Then
                    Appearance = TabAppearance.FlatButtons
                    SizeMode = TabSizeMode.Fixed
                    ItemSize = New Size(0, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Starts the record at the first page and raises SelectedTabChanged for it.
        ''' </summary>
        Public Sub InitPageRecord()
            PageRecord.Clear()
            If SelectedIndex = 0 Then PageShown() Else SelectedIndex = 0
        End Sub

        ''' <summary>
        ''' Goes back to the page shown before the current one; nothing on the first.
        ''' </summary>
        Public Sub PrevPage()
            If PageRecord.Count < 2 Then Exit Sub
            PageRecord.RemoveAt(PageRecord.Count - 1)
            GoingBack = True
            SelectedTab = PageRecord(PageRecord.Count - 1)
            GoingBack = False
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not Initializing AndAlso SelectedTab IsNot Nothing Then PageShown()
        End Sub

        Private Sub PageShown()
            If Not GoingBack Then PageRecord.Add(SelectedTab)
            RaiseEvent SelectedTabChanged(Me, New TabEventArgs(TryCast(SelectedTab, UITabPage)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub
    End Class

    ''' <summary>
    ''' A combo box whose items carry a text and a value.
    ''' </summary>
    Public Class ucComboBox
        Inherits ComboBox

        Public Enum Action
            Non
        End Enum

        Public Class ComboItem
            Public ReadOnly Text As String
            Public ReadOnly Value As Object

            Public Sub New(ByVal text As String, ByVal value As Object)
                Me.Text = text
                Me.Value = value
            End Sub

            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Public Class ComboItemCollection
            Private ReadOnly Owner As ucComboBox

            Public Sub New(ByVal owner As ucComboBox)
                Me.Owner = owner
            End Sub

            Public Sub Add(ByVal text As String, ByVal value As Object)
                Owner.BaseItems.Add(New ComboItem(text, value))
            End Sub

            Public Sub Clear()
                Owner.BaseItems.Clear()
            End Sub
        End Class

        Private _ComboStyle As Janus.Windows.EditControls.ComboStyle

        Public Property ForcusAction As Action
        Public Property Initialize As Boolean
        Public Property Message As String
        Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Shadows ReadOnly Property Items As ComboItemCollection

        Public Sub New()
            Items = New ComboItemCollection(Me)
        End Sub

        Private ReadOnly Property BaseItems As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        Public Property ComboStyle As Janus.Windows.EditControls.ComboStyle
            Get
                Return _ComboStyle
            End Get
            Set(ByVal value As Janus.Windows.EditControls.ComboStyle)
                _ComboStyle = value
                If value = Janus.Windows.EditControls.ComboStyle.DropDownList Then DropDownStyle = ComboBoxStyle.DropDownList
            End Set
        End Property

        ''' <summary>
        ''' The selected item's value; Nothing when none is selected.
        ''' </summary>
        Public Shadows ReadOnly Property SelectedValue As Object
            Get
                Dim item As ComboItem = TryCast(SelectedItem, ComboItem)
                Return If(item Is Nothing, Nothing, item.Value)
            End Get
        End Property

        ''' <summary>
        ''' Setting the text selects the item that has it.
        ''' </summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim index As Integer = FindStringExact(value)
                If index >= 0 Then SelectedIndex = index Else MyBase.Text = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A text box for a number: Value is shown with FormatString, and what the user types
    ''' becomes Value when the box is left or Enter is pressed.
    ''' </summary>
    Public Class ucNumericEditBox
        Inherits TextBox

        Public Enum Action
            Non
        End Enum

        Public Event ValueChanged As EventHandler

        Private _Value As Decimal
        Private _FormatString As String = ""

        Public Property ForcusAction As Action
        Public Property Message As String
        Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As Janus.Windows.GridEX.Office2007ColorScheme
        Public Property SkipByLength As Boolean
        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle

        Public Property FormatString As String
            Get
                Return _FormatString
            End Get
            Set(ByVal value As String)
                _FormatString = value
                ShowValue()
            End Set
        End Property

        Public Property Value As Decimal
            Get
                Return _Value
            End Get
            Set(ByVal value As Decimal)
                Dim changed As Boolean = value <> _Value
                _Value = value
                ShowValue()
                If changed Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue()
            MyBase.Text = _Value.ToString(_FormatString)
        End Sub

        Private Sub TakeTypedValue()
            Dim typed As Decimal
            If Decimal.TryParse(Text, typed) Then Value = typed Else ShowValue()
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            TakeTypedValue()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then TakeTypedValue()
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    Public Class ucGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property FadeIn As Boolean
        Public Property MinimumHeight As Integer
        Public Property MinimumWidth As Integer
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property SizeStep As Integer
        Public Property TimeStep As Integer
        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A button that shows its Icon above its text. A DummyButton is a filler that takes no
    ''' click or focus.
    ''' </summary>
    Public Class ucButton
        Inherits Button

        Private _Icon As Icon
        Private _DummyButton As Boolean

        Public Property DualText As String
        Public Property DualTextFont As Font
        Public Property DualTextLocation As Point
        Public Property ImageHorizontalAlignment As Janus.Windows.EditControls.ImageHorizontalAlignment
        Public Property ImageSize As Size
        Public Property ImageVerticalAlignment As Janus.Windows.EditControls.ImageVerticalAlignment
        Public Property Message As String
        Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageAboveText
        End Sub

        Public Property Icon As Icon
            Get
                Return _Icon
            End Get
            Set(ByVal value As Icon)
                _Icon = value
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property

        Public Property DummyButton As Boolean
            Get
                Return _DummyButton
            End Get
            Set(ByVal value As Boolean)
                _DummyButton = value
                SetStyle(ControlStyles.Selectable, Not value)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If Not DummyButton Then MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>
    ''' A grid whose rows are ordered by the SortID column; LoadingRow is raised for each row it
    ''' shows.
    ''' </summary>
    Public Class ucGridEx
        Inherits DataGridView

        Public Event LoadingRow(ByVal sender As Object, ByVal e As RowLoadEventArgs)

        Public Property SortID As String = ""
        Public Property AlternatingColors As Boolean
        Public ReadOnly Property AlternatingRowFormatStyle As New DataGridViewCellStyle
        Public Property ColumnSetHeaders As InheritableBoolean
        Public Property CtrlColumn As Object
        Public Property DataFont As Font
        Public Property DesignTimeLayout As GridEXLayout
        Public Property EmptyRows As Boolean
        Public Property GroupByBoxVisible As Boolean
        Public Property HeaderFont As Font
        Public Property HeaderPrint As Boolean
        Public Property Hierarchical As Boolean
        Public Property LeftMargin As Single
        Public Property Message As String
        Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As Janus.Windows.GridEX.Office2007ColorScheme
        Public Property PrintHeight As Single
        Public Property PrintWidth As Single
        Public Property RowHeight As Single
        Public Property TagCount As Integer
        Public Property TagLine As Boolean
        Public Property TopMargin As Single
        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle

        Public Sub New()
            AllowUserToAddRows = False
        End Sub

        ''' <summary>
        ''' The columns share the grid's width.
        ''' </summary>
        Public Property ColumnAutoResize As Boolean
            Get
                Return AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End Get
            Set(ByVal value As Boolean)
                AutoSizeColumnsMode = If(value, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            End Set
        End Property

        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            Dim view As DataView = TryCast(dataSource, DataView)
            If view IsNot Nothing Then dataSource = New DataView(view.Table, view.RowFilter, SortID, view.RowStateFilter)
            Me.DataSource = dataSource
            If dataMember IsNot Nothing Then Me.DataMember = dataMember
        End Sub

        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            If AlternatingColors Then AlternatingRowsDefaultCellStyle = AlternatingRowFormatStyle
            For Each row As DataGridViewRow In Rows
                RaiseEvent LoadingRow(Me, New RowLoadEventArgs(row))
            Next
        End Sub
    End Class

End Namespace
