' A Windows Forms window whose constructor builds its controls through InitializeComponent, and
' whose Dispose releases the designer's component container before the base form cleans itself up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Private Const X2 As String = "X²"
#Region "Variables"
    Dim cd As Integer
    Public Const bk As Char = vbBack
    Dim At, Bt, Ct As Double
#End Region
    Dim Max_Co As Boolean = False
    Dim monotony As String

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "WinForm Generated Code"
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose, and only when the
            ' designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base disposal still runs if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
