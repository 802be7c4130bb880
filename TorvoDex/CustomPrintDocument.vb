' Subclasses PrintDocument to draw a fixed text line; each override first calls the base handler
' so PrintPage and related events still reach attached handlers.
Imports System.Drawing.Printing

Public Class CustomPrintDocument
    Inherits PrintDocument
    Private dataToPrint As System.IO.StreamReader

    Public Sub New()
    End Sub

    Public Sub setDataToPrint(ByVal data As IO.StreamReader)
        dataToPrint = data
    End Sub

    Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
        MyBase.OnBeginPrint(e)

    End Sub

    Protected Overrides Sub OnEndPrint(ByVal e As PrintEventArgs)
        MyBase.OnEndPrint(e)
    End Sub

    Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        ' Using releases the font's GDI resources once the string is drawn.
        Using pageFont As New Font("Arial", 24)
            e.Graphics.DrawString("this is a test", pageFont, Brushes.Black, 100, 100)
        End Using

      ' Setting False ends the job after this page, so one page prints.
      e.HasMorePages = False

    End Sub

    Protected Overrides Sub OnQueryPageSettings(ByVal e As System.Drawing.Printing. _
                                                QueryPageSettingsEventArgs)

        MyBase.OnQueryPageSettings(e)

    End Sub
End Class
