' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (PowerPacks can't be had here).
' It draws the form, each child control at its bounds, and prints that image with
' System.Drawing.Printing, or saves it to PrintFileName when PrintAction is PrintToFile.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        ''' <summary>
        ''' Only two options here; the PowerPacks enum also has Scrollable and the compatible-mode
        ''' options.
        ''' </summary>
        Public Enum PrintOption
            ClientAreaOnly
            FullWindow
        End Enum

        Private settings As PrinterSettings

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrintFileName As String

        Public Property PrinterSettings As PrinterSettings
            Get
                If settings Is Nothing Then settings = New PrinterSettings
                Return settings
            End Get
            Set(ByVal value As PrinterSettings)
                settings = value
            End Set
        End Property

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim area As Rectangle
            If printFormOption = PrintOption.ClientAreaOnly Then
                area = New Rectangle(Point.Empty, printForm.ClientSize)
            Else
                area = New Rectangle(Point.Empty, printForm.Size)
            End If
            Dim image As New Bitmap(Math.Max(area.Width, 1), Math.Max(area.Height, 1))
            Using g As Graphics = Graphics.FromImage(image)
                ' The form's own painting is not drawn here, only its BackColor under the
                ' children; PowerPacks captures the whole form.
                g.Clear(printForm.BackColor)
                Dim origin As Point = Point.Empty
                If printFormOption = PrintOption.FullWindow Then
                    origin = printForm.PointToScreen(Point.Empty) - New Size(printForm.Location)
                End If
                DrawChildren(printForm, g, origin)
            End Using
            ' Writes a PNG here, where PowerPacks writes Encapsulated PostScript; PrintToPreview
            ' prints straight away instead of showing a preview.
            If PrintAction = PrintAction.PrintToFile Then
                image.Save(PrintFileName, Imaging.ImageFormat.Png)
                Return
            End If
            Using document As New PrintDocument
                document.DocumentName = DocumentName
                document.PrinterSettings = PrinterSettings
                document.DefaultPageSettings.Landscape = PrinterSettings.DefaultPageSettings.Landscape
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim m As Rectangle = e.MarginBounds
                        Dim scale As Double = Math.Min(1.0, Math.Min(m.Width / image.Width, m.Height / image.Height))
                        e.Graphics.DrawImage(image, m.X, m.Y, CInt(image.Width * scale), CInt(image.Height * scale))
                    End Sub
                document.Print()
            End Using
        End Sub

        ''' <summary>Draws the visible children of parent, last (bottom) first, each then its own children.</summary>
        Private Shared Sub DrawChildren(ByVal parent As Control, ByVal g As Graphics, ByVal origin As Point)
            For i As Integer = parent.Controls.Count - 1 To 0 Step -1
                Dim child As Control = parent.Controls(i)
                If Not child.Visible OrElse child.Width <= 0 OrElse child.Height <= 0 Then Continue For
                Dim at As New Point(origin.X + child.Left, origin.Y + child.Top)
                Using picture As New Bitmap(child.Width, child.Height)
                    child.DrawToBitmap(picture, New Rectangle(Point.Empty, child.Size))
                    g.DrawImage(picture, at)
                End Using
                DrawChildren(child, g, at)
            Next
        End Sub

    End Class

End Namespace
