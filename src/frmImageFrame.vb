Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmImageFrame
	Inherits System.Windows.Forms.Form
    Public F_Name As String
	Dim Init As Boolean

	Private Sub frmImageFrame_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		PictureBox1.Top = 0
		PictureBox1.Left = 0
		Init = True
	End Sub

	Private Sub frmImageFrame_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Clears the picture; closing proceeds.
		PictureBox1.Image = Nothing
	End Sub


	Private Sub frmImageFrame_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' The cast assumes the parent set in the constructor; any other parent would throw here.
        With CType(Me.MdiParent, frmMain)
            .mnuFileSaveAs.Enabled = True
            .mnuFilePrint.Enabled = True
        End With
	End Sub

	Private Sub frmImageFrame_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Deactivate
        With CType(Me.MdiParent, frmMain)
            .mnuFileSaveAs.Enabled = False
            .mnuFilePrint.Enabled = False
        End With
	End Sub

	''' <summary>
	''' Runs only on the first paint after Load; the AutoSize picture box then holds the picture's
	''' size, which the form's client area (inside its borders and title bar) copies.
	''' </summary>
	Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If Init Then
            Me.ClientSize = PictureBox1.Size
            Init = False
        End If
	End Sub

End Class
