Imports System.Drawing.Imaging

''' <summary>
''' Takes a control's image as it shows on screen, for saving, copying and printing. The screen is
''' read rather than the control asked to draw itself, because Lattice draws its curve on Panel1
''' through CreateGraphics, which Control.DrawToBitmap does not catch.
''' </summary>
Module FrmImage
    Public m_PrintBitmap As Bitmap

    ''' <summary>
    ''' Scrolls the control into view and lets it repaint first, so a menu or dialog that has just
    ''' closed over it is not in the image. With bring_to_front, used for printing, the control's
    ''' window is first raised above the others.
    ''' </summary>
    Public Function GetFormImage(ByVal ctrl As Control, ByVal bring_to_front As Boolean) As Bitmap
        Dim frm As Form = ctrl.FindForm
        If bring_to_front Then frm.BringToFront()
        ' The form's direct child that holds the control is scrolled into view, as Mono's
        ' ScrollControlIntoView judges a control by its place in its own parent.
        Dim child As Control = ctrl
        While child.Parent IsNot frm
            child = child.Parent
        End While
        frm.ScrollControlIntoView(child)
        Application.DoEvents()
        ctrl.Refresh()
        Dim bmp As New Bitmap(ctrl.Width, ctrl.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(ctrl.PointToScreen(Point.Empty), Point.Empty, ctrl.Size)
        End Using
        Return bmp
    End Function

    Public Sub SaveFormImage(ByVal ctrl As Control, ByVal fileName As String, ByVal bring_to_front As Boolean, ByVal format As ImageFormat)
        Using bmp As Bitmap = GetFormImage(ctrl, bring_to_front)
            bmp.Save(fileName, format)
        End Using
    End Sub
End Module
