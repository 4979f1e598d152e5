' Stand-in for the Janus.Windows controls (GridEX, UI.Tab, UI.Dock, EditControls, Ribbon), a
' commercial WinForms suite that no registry serves. Only what src/ names, built on
' System.Windows.Forms; the enums hold the members that the designer sets.

Namespace Janus.Windows.UI
    Public Enum Office2007ColorScheme
        Blue
        Black
    End Enum

    Public Enum VisualStyle
        Office2010
    End Enum
End Namespace

Namespace Janus.Windows.UI.Dock
    Public Enum PanelVisualStyle
        Office2007
    End Enum
End Namespace

Namespace Janus.Windows.UI.Tab
    Public Enum TabVisualStyle
        OneNote2007
    End Enum

    Public Class UITabPage
        Inherits TabPage
    End Class

    Public Class TabEventArgs
        Inherits EventArgs

        Public ReadOnly Page As UITabPage

        Public Sub New(ByVal page As UITabPage)
            Me.Page = page
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.GridEX
    Public Enum Office2007ColorScheme
        Black
    End Enum

    Public Enum VisualStyle
        Office2010
    End Enum

    Public Enum InheritableBoolean
        [True]
    End Enum

    Public Class GridEXLayout
        Public Property LayoutString As String
    End Class

    ''' <summary>
    ''' Row is the grid row that is loading.
    ''' </summary>
    Public Class RowLoadEventArgs
        Inherits EventArgs

        Public ReadOnly Row As DataGridViewRow

        Public Sub New(ByVal row As DataGridViewRow)
            Me.Row = row
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.EditControls
    Public Enum ComboStyle
        DropDownList
    End Enum

    Public Enum ImageHorizontalAlignment
        Center
    End Enum

    Public Enum ImageVerticalAlignment
        Top
    End Enum
End Namespace

Namespace Janus.Windows.Ribbon
    Public Enum Office2007ColorScheme
        Blue
        Black
    End Enum

    ''' <summary>
    ''' Gives the form the Office look; the stand-in keeps the settings and leaves the form as it is.
    ''' </summary>
    Public Class OfficeFormAdorner
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Property Form As Form
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As System.Drawing.Color

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SuperTipSettings
        Public Property ImageListProvider As Object
    End Class

    Public Class CommandBase
        Inherits System.ComponentModel.Component

        Public Property Key As String
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
    End Class

    Public Class LabelCommand
        Inherits CommandBase
    End Class

    Public Class SuperTipComponent
        Public Property AutoPopDelay As Integer
        Public Property ImageList As ImageList
    End Class

    ''' <summary>
    ''' The status bar at the foot of the form; its left panel holds the commands.
    ''' </summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public ReadOnly Property LeftPanelCommands As New System.Collections.Generic.List(Of CommandBase)
        Public ReadOnly Property SuperTipComponent As New SuperTipComponent
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As System.Drawing.Color
        Public Property ImageSize As System.Drawing.Size
        Public Property ShowToolTips As Boolean
        Public Property UseCompatibleTextRendering As Boolean
    End Class
End Namespace
