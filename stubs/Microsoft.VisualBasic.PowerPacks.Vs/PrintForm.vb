' Stand-in for the PrintForm component of Visual Basic PowerPacks
' (Microsoft.VisualBasic.PowerPacks.Printing): draws the form's client area, or its whole
' scrollable area, into a picture (DrawToBitmap, control by control, since Mono's draws no
' child controls) and prints that picture through a PrintDocument, to the print preview (whose
' Print button prints it), the printer or a file as PrintAction says.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly
            Scrollable
        End Enum

        Private _reglages As PrinterSettings

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrintFileName As String

        ''' <summary>The printer and its settings; the default printer when none was set.</summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                If _reglages Is Nothing Then _reglages = New PrinterSettings()
                Return _reglages
            End Get
            Set(ByVal value As PrinterSettings)
                _reglages = value
            End Set
        End Property

        ''' <summary>
        ''' Prints printForm on one page, shrunk to the page's margins when larger: its visible client
        ''' area (ClientAreaOnly) or the whole area its scroll bars reach (Scrollable).
        ''' </summary>
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Using image As Bitmap = Dessine(printForm, printFormOption)
                Using document As New PrintDocument()
                    document.DocumentName = DocumentName
                    document.PrinterSettings = PrinterSettings
                    AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                       ' Under Mono a picture drawn on a printer's page already comes out at its size in hundredths of
                                                       ' an inch (only text positions need the points scale, and no text is drawn): printed at its size.
                                                       Dim cadre As Rectangle = e.MarginBounds
                                                       Dim echelle As Double = Math.Min(1.0, Math.Min(cadre.Width / image.Width, cadre.Height / image.Height))
                                                       e.Graphics.DrawImage(image, cadre.X, cadre.Y, CInt(image.Width * echelle), CInt(image.Height * echelle))
                                                       e.HasMorePages = False
                                                   End Sub
                    Select Case PrintAction
                        Case PrintAction.PrintToPreview
                            Using apercu As New PrintPreviewDialog()
                                apercu.Document = document
                                ' Mono's preview dialog leaves its Print button (its toolbar's first) without action: it prints here.
                                For Each barre As ToolBar In apercu.Controls.OfType(Of ToolBar)()
                                    AddHandler barre.ButtonClick, Sub(s As Object, e As ToolBarButtonClickEventArgs)
                                                                      If e.Button IsNot barre.Buttons(0) Then Exit Sub
                                                                      document.PrintController = New StandardPrintController()
                                                                      document.Print()
                                                                  End Sub
                                Next
                                apercu.ShowDialog()
                            End Using
                        Case PrintAction.PrintToFile
                            ' Without a file name the output file is asked for, as the printer's "print to file" does.
                            Dim fichier As String = PrintFileName
                            If String.IsNullOrEmpty(fichier) Then
                                Using choix As New SaveFileDialog()
                                    choix.FileName = DocumentName & ".ps"
                                    If choix.ShowDialog() <> DialogResult.OK Then Exit Sub
                                    fichier = choix.FileName
                                End Using
                            End If
                            document.PrinterSettings.PrintToFile = True
                            document.PrinterSettings.PrintFileName = fichier
                            document.Print()
                        Case Else
                            document.Print()
                    End Select
                End Using
            End Using
        End Sub

        ''' <summary>The form's background, then each visible control from back to front, with its own.</summary>
        Private Shared Function Dessine(ByVal fenetre As Form, ByVal choix As PrintOption) As Bitmap
            Dim zone As Rectangle = If(choix = PrintOption.Scrollable, fenetre.DisplayRectangle, fenetre.ClientRectangle)
            Dim image As New Bitmap(Math.Max(zone.Width, fenetre.ClientSize.Width), Math.Max(zone.Height, fenetre.ClientSize.Height))
            ' Mono draws a form's background over its visible size only: the rest takes its colour.
            Using g As Graphics = Graphics.FromImage(image)
                g.Clear(fenetre.BackColor)
            End Using
            fenetre.DrawToBitmap(image, New Rectangle(0, 0, image.Width, image.Height))
            DessineEnfants(fenetre, image, -zone.X, -zone.Y)
            Return image
        End Function

        Private Shared Sub DessineEnfants(ByVal parent As Control, ByVal image As Bitmap, ByVal x As Integer, ByVal y As Integer)
            For i As Integer = parent.Controls.Count - 1 To 0 Step -1
                Dim enfant As Control = parent.Controls(i)
                If Not enfant.Visible Then Continue For
                enfant.DrawToBitmap(image, New Rectangle(x + enfant.Left, y + enfant.Top, enfant.Width, enfant.Height))
                DessineEnfants(enfant, image, x + enfant.Left, y + enfant.Top)
            Next
        End Sub
    End Class

End Namespace
