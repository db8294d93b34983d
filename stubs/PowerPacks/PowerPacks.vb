' A stand-in for Microsoft.VisualBasic.PowerPacks, which cannot be had here: the line shapes the
' printed bills draw, and PrintForm, which prints an image of a form.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits Component

        Public Property Name As String

        Public Property BorderColor As Color = SystemColors.WindowText

        Friend Property Container As ShapeContainer

        Friend MustOverride Sub Draw(ByVal graphics As Graphics)

        Protected Sub Changed()
            If Container IsNot Nothing Then Container.Invalidate()
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Private _x1, _x2, _y1, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(ByVal value As Integer)
                _x1 = value
                Changed()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(ByVal value As Integer)
                _x2 = value
                Changed()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(ByVal value As Integer)
                _y1 = value
                Changed()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(ByVal value As Integer)
                _y2 = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal graphics As Graphics)
            Using pen As New Pen(BorderColor)
                graphics.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    ''' <summary>A see-through control over its form that draws the shapes it holds.</summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each shape As Shape In Shapes
                shape.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        ''' <summary>
        ''' Only AddRange ties shapes to the container; a shape put in with the Add inherited from
        ''' List keeps no container, so changing its coordinates doesn't repaint, whereas the
        ''' PowerPacks collection attaches shapes added either way.
        ''' </summary>
        Public Overloads Sub AddRange(ByVal shapes() As Shape)
            For Each shape As Shape In shapes
                shape.Container = _owner
            Next
            MyBase.AddRange(shapes)
            _owner.Invalidate()
        End Sub
    End Class
End Namespace

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>Prints an image of a form on the printer and pages that PrinterSettings names.</summary>
    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            FullWindow = 1
            ClientAreaOnly = 2
        End Enum

        Private _printerSettings As New PrinterSettings()

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Form As Form

        Public Property DocumentName As String = "document"

        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter

        Public Property PrintFileName As String

        Public Property PrinterSettings As PrinterSettings
            Get
                Return _printerSettings
            End Get
            Set(ByVal value As PrinterSettings)
                If value IsNot Nothing Then _printerSettings = value
            End Set
        End Property

        ''' <summary>
        ''' PrintAction and PrintFileName are never read here, so the image always goes to the
        ''' printer, unlike PowerPacks, where PrintToPreview and PrintToFile show a preview or write
        ''' a file.
        ''' </summary>
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim image As New Bitmap(printForm.Width, printForm.Height)
            printForm.DrawToBitmap(image, New Rectangle(0, 0, image.Width, image.Height))
            If printFormOption = PrintOption.ClientAreaOnly Then
                Dim client As Rectangle = printForm.RectangleToScreen(printForm.ClientRectangle)
                Dim area As New Rectangle(client.X - printForm.Left, client.Y - printForm.Top, client.Width, client.Height)
                area.Intersect(New Rectangle(0, 0, image.Width, image.Height))
                image = image.Clone(area, image.PixelFormat)
            End If
            Using document As New PrintDocument()
                document.DocumentName = DocumentName
                document.PrinterSettings = PrinterSettings
                document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                document.Print()
            End Using
        End Sub
    End Class
End Namespace
