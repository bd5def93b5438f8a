' Stand-in for the InputMan date box (GrapeCity.Win.Editors): a WinForms text box that shows
' its date through its Fields and reads a typed date back. The appearance members only hold
' what is set; nothing draws them.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DateFields = GrapeCity.Win.Editors.Fields

Namespace GrapeCity.Win.Editors

    Public Class GcDate
        Inherits TextBox
        Implements ISupportInitialize

        Private mValue As Nullable(Of Date)
        Private Showing As Boolean

        Public Event ValueChanged As EventHandler

        Public ReadOnly Property AlternateText As New AlternateText
        Public Property ContentAlignment As ContentAlignment
        Public Property DefaultActiveField As DateFields.DateField
        Public ReadOnly Property DropDown As New DropDown
        Public ReadOnly Property DropDownCalendar As New DropDownCalendar
        Public Property EditMode As EditMode
        Public ReadOnly Property Fields As New List(Of DateFields.DateField)
        Public Property PromptChar As Char
        Public ReadOnly Property SideButtons As New List(Of SideButtonBase)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ' Nothing while the box is empty.
        Public Property Value As Nullable(Of Date)
            Get
                Return mValue
            End Get
            Set(ByVal value As Nullable(Of Date))
                If Nullable.Equals(mValue, value) Then Return
                mValue = value
                If Not Focused Then ShowValue()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue()
            ' An empty value shows as an empty box, and AlternateText.DisplayNull is only held.
            ' InputMan instead shows the DisplayNull text while the value is Nothing and the box
            ' does not have focus.
            Dim Shown As String = ""
            If mValue.HasValue Then
                For Each Field As DateFields.DateField In Fields
                    Shown &= Field.Show(mValue.Value)
                Next
            End If
            Showing = True
            Text = Shown
            Showing = False
        End Sub

        ' A typed date sets Value as soon as its numbers make one; an empty box sets Nothing.
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Showing Then Return
            If Text.Trim() = "" Then
                Value = Nothing
                Return
            End If
            Dim Numbers As MatchCollection = Regex.Matches(Text, "\d+")
            Dim Parts As New Dictionary(Of Type, Integer)
            Dim Index As Integer = 0
            For Each Field As DateFields.DateField In Fields
                If TypeOf Field Is DateFields.DateLiteralField Then Continue For
                If Index >= Numbers.Count Then Return
                Parts(Field.GetType()) = CInt(Numbers(Index).Value)
                Index += 1
            Next
            If Index <> Numbers.Count OrElse Not Parts.ContainsKey(GetType(DateFields.DateYearField)) Then Return
            Dim Day As Integer
            If Not Parts.TryGetValue(GetType(DateFields.DateDayField), Day) Then Day = 1
            Try
                Value = New Date(Parts(GetType(DateFields.DateYearField)), Parts(GetType(DateFields.DateMonthField)), Day)
            Catch ex As ArgumentException
            End Try
        End Sub

        ' Leaving the box shows the value again in the fields' form.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            ShowValue()
            MyBase.OnLeave(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum EditMode
        Insert
    End Enum

    Public Class AlternateText
        Public ReadOnly Property DisplayNull As New AlternateTextItem
    End Class

    Public Class AlternateTextItem
        Public Property Text As String
    End Class

    Public Class DropDown
        Public Property AllowDrop As Boolean
    End Class

    Public Class DropDownCalendar
        Public Property BorderStyle As BorderStyle
        Public Property ControlStyle As Style
        Public Property FlatStyle As FlatStyle
        Public Property HeaderFormat As String
        Public Property HeaderStyle As Style
        Public Property ItemStyle As Style
        Public Property ShowTodayMark As Boolean
        Public Property TitleStyle As Style
        Public Property UseHeaderFormat As Boolean
        Public Property Weekdays As WeekdaysStyle
    End Class

    Public Class SideButtonBase
        Inherits Component
        Public Property Name As String
    End Class

    Public Class SpinButton
        Inherits SideButtonBase
    End Class

    Public Class DropDownButton
        Inherits SideButtonBase
    End Class

    ' The style classes below hold the values they are made with.
    Public Class Style
        Public ReadOnly Values() As Object
        Public Sub New(ByVal ParamArray Values() As Object)
            Me.Values = Values
        End Sub
    End Class

    Public Class Bevel
        Inherits Style
        Public Sub New(ByVal ParamArray Values() As Object)
            MyBase.New(Values)
        End Sub
    End Class

    Public Class SubStyle
        Inherits Style
        Public Sub New(ByVal ParamArray Values() As Object)
            MyBase.New(Values)
        End Sub
    End Class

    Public Class DayOfWeekStyle
        Inherits Style
        Public Sub New(ByVal ParamArray Values() As Object)
            MyBase.New(Values)
        End Sub
    End Class

    Public Class WeekdaysStyle
        Inherits Style
        Public Sub New(ByVal ParamArray Values() As Object)
            MyBase.New(Values)
        End Sub
    End Class

    Public Enum TextEffect
        None
    End Enum

    Public Enum ReflectTitle
        None
        Both
    End Enum

    Public Enum WeekFlags
        None
        All
    End Enum

End Namespace

Namespace GrapeCity.Win.Editors.Fields

    ' One part of the shown date.
    Public MustInherit Class DateField
        Friend MustOverride Function Show(ByVal Value As Date) As String
    End Class

    Public Class DateYearField
        Inherits DateField
        Friend Overrides Function Show(ByVal Value As Date) As String
            Return Value.ToString("yyyy")
        End Function
    End Class

    Public Class DateMonthField
        Inherits DateField
        Friend Overrides Function Show(ByVal Value As Date) As String
            Return Value.Month.ToString
        End Function
    End Class

    Public Class DateDayField
        Inherits DateField
        Friend Overrides Function Show(ByVal Value As Date) As String
            Return Value.Day.ToString
        End Function
    End Class

    Public Class DateLiteralField
        Inherits DateField
        Public Property Text As String
        Friend Overrides Function Show(ByVal Value As Date) As String
            Return Text
        End Function
    End Class

End Namespace
