' Stand-in for the report engine (DataDynamics.ActiveReports), its viewer and printer, and
' DDCssLib. Not a layout engine: Run formats the Detail once (no data source means one record)
' and keeps, for each visible control, its name, position and text as one page. Printing writes
' the pages' texts to standard output; the viewer lists them.
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    Public Class ActiveReport
        Inherits Component
        Implements ISupportInitialize

        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public Property ScriptLanguage As String
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public ReadOnly Property Document As Document

        Public Event ReportStart As EventHandler

        Public Sub New()
            Document = New Document(Me)
        End Sub

        Public Sub Run()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim Page As New Page
            For Each Section As Section In Sections
                ' Only a Detail raises Format here, once per Run as if there were a single record.
                ' In ActiveReports other sections raise Format as well, and the Detail raises it
                ' once for each record of its data source.
                If TypeOf Section Is Detail Then
                    CType(Section, Detail).OnFormat()
                End If
                For Each Control As ARControl In Section.Controls
                    If Control.Visible Then
                        Page.Items.Add(New PageItem With {.Name = Control.Name, .Left = Control.Left, .Top = Control.Top, .Text = Control.Text})
                    End If
                Next
            Next
            Document.Pages.Add(Page)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins
        Public Property PaperHeight As Single
        Public Property PaperWidth As Single
    End Class

    Public Class Margins
        Public Property Top As Single
        Public Property Left As Single
        Public Property Right As Single
        Public Property Bottom As Single
    End Class

    Public Class Section
        Public ReadOnly Property Controls As New List(Of ARControl)
        Public Property Height As Single
        Public Property Name As String
    End Class

    Public Class Detail
        Inherits Section

        Public Property ColumnSpacing As Single
        Public Property KeepTogether As Boolean

        Public Event Format As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Style As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property Border As New Border

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Label
        Inherits ARControl
        Public Property HyperLink As String
        Public Property Padding As PaddingEx
    End Class

    Public Class TextBox
        Inherits ARControl

        ''' <summary>
        ''' CanGrow and MultiLine only hold what is set here; in ActiveReports a CanGrow text box
        ''' grows taller to fit its text.
        ''' </summary>
        Public Property CanGrow As Boolean
        Public Property MultiLine As Boolean
        Public Property OutputFormat As String

        ' Setting Value sets Text to the value in OutputFormat.
        Public WriteOnly Property Value As Object
            Set(ByVal value As Object)
                Text = Strings.Format(value, OutputFormat)
            End Set
        End Property
    End Class

    Public Class Border
        Public Property TopStyle As BorderLineStyle
        Public Property TopColor As Color
        Public Property LeftStyle As BorderLineStyle
        Public Property LeftColor As Color
        Public Property RightStyle As BorderLineStyle
        Public Property RightColor As Color
        Public Property BottomStyle As BorderLineStyle
        Public Property BottomColor As Color
    End Class

    Public Enum BorderLineStyle
        None
        Solid
        ThickSolid
    End Enum

    Public Structure PaddingEx
        Public Left, Top, Right, Bottom As Integer

        Public Sub New(ByVal Left As Integer, ByVal Top As Integer, ByVal Right As Integer, ByVal Bottom As Integer)
            Me.Left = Left
            Me.Top = Top
            Me.Right = Right
            Me.Bottom = Bottom
        End Sub
    End Structure

    Public Class Document
        Public Property Name As String
        Public ReadOnly Property Pages As New List(Of Page)
        Public ReadOnly Property Printer As Printer

        Friend Sub New(ByVal Report As ActiveReport)
            Printer = New Printer(Report.PageSettings)
        End Sub

        ' The stand-in printer: no dialog, the pages' texts go to standard output.
        Public Sub Print(ByVal ShowPrintDialog As Boolean, ByVal ShowStatusDialog As Boolean, ByVal UsePrintingThread As Boolean)
            Console.Write(ToString())
            Console.Out.Flush()
        End Sub

        ' The document's name, then each page with its controls' names and texts in order.
        Public Overrides Function ToString() As String
            Dim Out As New System.Text.StringBuilder(Name & vbLf)
            For Index As Integer = 0 To Pages.Count - 1
                Out.Append("--- " & (Index + 1) & " ---" & vbLf)
                For Each Item As PageItem In Pages(Index).Items
                    Out.Append(Item.Name & vbTab & Replace(Item.Text, vbCrLf, " ") & vbLf)
                Next
            Next
            Return Out.ToString
        End Function
    End Class

    Public Class Printer
        Private ReadOnly Settings As PageSettings

        Friend Sub New(ByVal Settings As PageSettings)
            Me.Settings = Settings
        End Sub

        ' Inches, from the report's page settings.
        Public ReadOnly Property PaperHeight As Single
            Get
                Return Settings.PaperHeight
            End Get
        End Property
    End Class

    Public Class Page
        Public ReadOnly Property Items As New List(Of PageItem)
    End Class

    Public Class PageItem
        Public Name As String
        Public Left, Top As Single
        Public Text As String
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Viewer

    ' Shows the document's pages as text.
    Public Class Viewer
        Inherits System.Windows.Forms.TextBox

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
        End Sub

        ' Shows the text unselected.
        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            SelectionLength = 0
        End Sub

        Public WriteOnly Property Document As Document
            Set(ByVal value As Document)
                Text = Replace(value.ToString, vbLf, vbCrLf)
            End Set
        End Property
    End Class

End Namespace

Namespace DDCssLib

    Public Class StyleSheetRule
        Public ReadOnly Property Text As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property Parent As String

        Public Sub New(ByVal Text As String, ByVal Name As String, Optional ByVal Parent As String = "")
            Me.Text = Text
            Me.Name = Name
            Me.Parent = Parent
        End Sub
    End Class

End Namespace
