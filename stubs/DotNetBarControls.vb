' Stand-in for the DevComponents DotNetBar controls (not served by any registry here), each on
' the WinForms control it extends. Style-only members are stored and not drawn.
Namespace DevComponents.DotNetBar.Controls

    Public Enum calColorScheme
        VS2005
    End Enum

    ''' <summary>
    ''' A DataGridView without the new-row line: Mono's grid puts the rows that its source gains
    ''' after that line and then starts a record of its own there. Rows are added with the navigator.
    ''' </summary>
    Public Class DataGridViewX
        Inherits DataGridView

        Public Sub New()
            AllowUserToAddRows = False
        End Sub

        ''' <summary>
        ''' Mono's grid adds a second row when its BindingSource ends a row that Add new made, so
        ''' once that change is handled, a grid with more rows than its source is drawn again from it.
        ''' </summary>
        Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            Dim source As BindingSource = TryCast(DataSource, BindingSource)
            If source Is Nothing Then Return
            AddHandler source.ListChanged,
                Sub(sender, args)
                    If args.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso IsHandleCreated Then
                        BeginInvoke(New MethodInvoker(Sub() If Rows.Count > source.Count Then source.ResetBindings(False)))
                    End If
                End Sub
        End Sub
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public Property DisabledBackColor As Color
        Public Property BorderColor As Color
    End Class

    Public Class ReflectionLabel
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New StyleSettings
        Public Property TextAlignment As StringAlignment
    End Class

End Namespace

' Stand-in for the DevComponents editors' calendar, on the WinForms MonthCalendar.
Namespace DevComponents.Editors.DateTimeAdv

    Public Class MonthCalendarAdv
        Inherits MonthCalendar
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.StyleSettings
        Public ReadOnly Property MonthCalendar As New CalendarSettings
        Public Property VisualStyle As DevComponents.DotNetBar.eMonthCalendarColorScheme

        Public Class CalendarSettings
            Public Property ColorSchemeVersion As DevComponents.DotNetBar.Controls.calColorScheme
            Public Property DisplayMonth As Date
            Public Property FirstDayOfWeek As DayOfWeek
            Public Property TodayButtonVisible As Boolean
            Public ReadOnly Property MonthBackground As New DevComponents.DotNetBar.StyleSettings
        End Class
    End Class

End Namespace
