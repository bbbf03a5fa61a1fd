' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm: PowerPacks is not served here.
' It draws the form and its controls (their own paint methods) into a PrintDocument and, as PrintAction says, shows it in a
' print preview window, sends it to the printer, or writes it to PrintFileName.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            FullWindow = 1
            ClientAreaOnly = 2
            Scrollable = 4
        End Enum

        Private settings As New PrinterSettings()

        Public Property Form As Form
        Public Property DocumentName As String = "document"
        Public Property PrintFileName As String
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter

        ''' <summary>Raised before each page, as PrintDocument's QueryPageSettings: a handler may set the page's settings.</summary>
        Public Event QueryPageSettings As QueryPageSettingsEventHandler

        ''' <summary>The printer settings; setting Nothing (a form resource that is absent) keeps the defaults.</summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                Return settings
            End Get
            Set(value As PrinterSettings)
                If value IsNot Nothing Then settings = value
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub Print()
            Print(Form, PrintOption.FullWindow)
        End Sub

        Public Sub Print(printForm As Form, printFormOption As PrintOption)
            Dim image As Bitmap = Capture(printForm, printFormOption)
            Using document As New PrintDocument()
                document.DocumentName = DocumentName
                document.PrinterSettings = settings
                document.DefaultPageSettings.Margins = settings.DefaultPageSettings.Margins
                AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) DrawPage(image, e)
                AddHandler document.QueryPageSettings, Sub(sender As Object, e As QueryPageSettingsEventArgs) RaiseEvent QueryPageSettings(Me, e)
                Select Case PrintAction
                    Case PrintAction.PrintToPreview
                        Using preview As New PrintPreviewDialog()
                            preview.Text = "Print preview"
                            preview.Document = document
                            preview.ShowDialog()
                        End Using
                    Case PrintAction.PrintToFile
                        settings.PrintToFile = True
                        settings.PrintFileName = PrintFileName
                        document.Print()
                    Case Else
                        document.Print()
                End Select
            End Using
            image.Dispose()
        End Sub

        ''' <summary>The picture of the form that is printed.</summary>
        Public Shared Function Capture(printForm As Form, printFormOption As PrintOption) As Bitmap
            If printFormOption = PrintOption.FullWindow Then
                ' The controls are placed at their client-area offset inside the whole window's
                ' bounds, so the title bar and borders stay in the form's back colour and are not
                ' drawn.
                Dim whole As New Bitmap(Math.Max(1, printForm.Width), Math.Max(1, printForm.Height))
                Using g As Graphics = Graphics.FromImage(whole)
                    g.Clear(printForm.BackColor)
                    Dim client As Point = printForm.PointToScreen(Point.Empty)
                    ' Controls are drawn from the last index to the first, so the child at index
                    ' 0, the front of the z-order, is painted last and ends up on top.
                    For i As Integer = printForm.Controls.Count - 1 To 0 Step -1
                        If printForm.Controls(i).Visible Then DrawControl(printForm.Controls(i), g, printForm.Controls(i).Location + New Size(client.X - printForm.Left, client.Y - printForm.Top))
                    Next
                End Using
                Return whole
            End If
            Dim area As Size = printForm.ClientSize
            Dim offset As Point = Point.Empty
            If printFormOption = PrintOption.Scrollable Then
                area = New Size(Math.Max(area.Width, printForm.DisplayRectangle.Width), Math.Max(area.Height, printForm.DisplayRectangle.Height))
                ' AutoScrollPosition is negative when scrolled, so subtracting it restores each
                ' child's unscrolled place: scrolled 100 pixels down, a child whose Top is 50 is
                ' drawn at 150.
                offset = printForm.AutoScrollPosition
            End If
            Dim picture As New Bitmap(Math.Max(1, area.Width), Math.Max(1, area.Height))
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(printForm.BackColor)
            End Using
            Using g As Graphics = Graphics.FromImage(picture)
                For i As Integer = printForm.Controls.Count - 1 To 0 Step -1
                    Dim child As Control = printForm.Controls(i)
                    If child.Visible Then DrawControl(child, g, New Point(child.Left - offset.X, child.Top - offset.Y))
                Next
            End Using
            Return picture
        End Function

        ''' <summary>Paints a control and, beneath it, its children at the given point (Mono's DrawToBitmap leaves the children out).</summary>
        Private Shared Sub DrawControl(c As Control, g As Graphics, at As Point)
            If c.Width <= 0 OrElse c.Height <= 0 Then Return
            Dim state As Drawing2D.GraphicsState = g.Save()
            g.TranslateTransform(at.X, at.Y)
            g.IntersectClip(New Rectangle(0, 0, c.Width, c.Height))
            Dim args As New PaintEventArgs(g, New Rectangle(0, 0, c.Width, c.Height))
            For Each name As String In {"OnPaintBackground", "OnPaintBackgroundInternal", "OnPaintInternal", "OnPaint"}
                Dim paint As System.Reflection.MethodInfo = c.GetType().GetMethod(name, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, {GetType(PaintEventArgs)}, Nothing)
                If paint IsNot Nothing Then paint.Invoke(c, {args})
            Next
            Dim border As System.Reflection.PropertyInfo = c.GetType().GetProperty("BorderStyle")
            If border IsNot Nothing AndAlso CInt(border.GetValue(c, Nothing)) <> 0 Then g.DrawRectangle(SystemPens.ControlDark, 0, 0, c.Width - 1, c.Height - 1)
            For i As Integer = c.Controls.Count - 1 To 0 Step -1
                If c.Controls(i).Visible Then DrawControl(c.Controls(i), g, c.Controls(i).Location)
            Next
            g.Restore(state)
        End Sub

        Private Shared Sub DrawPage(image As Bitmap, e As PrintPageEventArgs)
            Dim box As Rectangle = e.MarginBounds
            ' The image is only ever shrunk: a 1600-wide image in an 800-wide margin box gets a
            ' scale of 0.5, while a smaller image keeps its size, and everything goes on one page.
            Dim scale As Double = Math.Min(1.0, Math.Min(box.Width / image.Width, box.Height / image.Height))
            e.Graphics.DrawImage(image, box.Left, box.Top, CInt(image.Width * scale), CInt(image.Height * scale))
            e.HasMorePages = False
        End Sub

    End Class

End Namespace
