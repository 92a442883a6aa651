' Stand-in for the DevComponents DotNetBar library (not served by any registry here): the form,
' the tab control and the style types that the designer uses, built on the WinForms controls.
' Style-only members are stored and not drawn.
Namespace DevComponents.DotNetBar

    Public Enum eTabStripStyle
        Metro
    End Enum

    ''' <summary>
    ''' Only Left is defined here, unlike DotNetBar, whose tab alignment also offers Top, Bottom and
    ''' Right.
    ''' </summary>
    Public Enum eTabStripAlignment
        Left
    End Enum

    Public Enum eBorderType
        SingleLine
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eMonthCalendarColorScheme
        VS2003CoolBlue
    End Enum

    Public Class Office2007Form
        Inherits Form
    End Class

    Public Class StyleColor
        Public Property Color As Color
    End Class

    Public Class StyleSettings
        Public Property [Class] As String
        Public Property TextAlignment As eStyleTextAlignment
        Public Property CornerType As eCornerType
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property BackColor As Color
        Public ReadOnly Property BackColor1 As New StyleColor
        Public ReadOnly Property BackColor2 As New StyleColor
        Public ReadOnly Property BorderColor As New StyleColor
        Public ReadOnly Property ForeColor As New StyleColor
    End Class

    ''' <summary>A tab: its Text is shown on a button of the tab strip, which shows its AttachedControl.</summary>
    Public Class TabItem
        Inherits ComponentModel.Component
        Friend ReadOnly Button As New Button With {.Width = 86, .Height = 28}
        Friend Owner As TabControl
        Private attached As Control

        Public Sub New(ByVal container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property ResizeHandleRight As Integer

        Public Property Text As String
            Get
                Return Button.Text
            End Get
            Set(ByVal value As String)
                Button.Text = value
            End Set
        End Property

        Public Property AttachedControl As Control
            Get
                Return attached
            End Get
            Set(ByVal value As Control)
                attached = value
                If Owner IsNot Nothing Then Owner.ShowSelected()
            End Set
        End Property
    End Class

    Public Class TabControlPanel
        Inherits Panel
        Public ReadOnly Property Style As New StyleSettings
        Public Property ShowFocusRectangle As Boolean
        Public Property TabItem As TabItem
    End Class

    ''' <summary>Tabs down the left; clicking one shows its AttachedControl and hides the others.</summary>
    Public Class TabControl
        Inherits Control
        Private ReadOnly strip As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 91, .FlowDirection = FlowDirection.TopDown}
        Private selected As Integer

        Public Sub New()
            Tabs = New TabCollection(Me)
            Controls.Add(strip)
        End Sub

        Public ReadOnly Property Tabs As TabCollection
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabAlignment As eTabStripAlignment

        Public Property SelectedTabIndex As Integer
            Get
                Return selected
            End Get
            Set(ByVal value As Integer)
                selected = value
                ShowSelected()
            End Set
        End Property

        Friend Sub ShowSelected()
            For index As Integer = 0 To Tabs.Count - 1
                Dim item As TabItem = Tabs(index)
                item.Button.Font = If(index = selected AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font)
                If item.AttachedControl IsNot Nothing Then item.AttachedControl.Visible = (index = selected)
            Next
        End Sub

        Public Class TabCollection
            Inherits ObjectModel.Collection(Of TabItem)
            Private ReadOnly owner As TabControl

            Friend Sub New(ByVal owner As TabControl)
                Me.owner = owner
            End Sub

            Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabItem)
                MyBase.InsertItem(index, item)
                item.Owner = owner
                AddHandler item.Button.Click, Sub() owner.SelectedTabIndex = IndexOf(item)
                owner.strip.Controls.Add(item.Button)
                ' Docked last, so that the attached panels fill what the strip leaves.
                owner.strip.SendToBack()
                owner.ShowSelected()
            End Sub
        End Class
    End Class

End Namespace
