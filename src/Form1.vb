Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ZombieSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents HeadcrabSpeed As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Holds the process working directory captured at load; it stays Nothing until Form1_Load has
    ''' run.
    ''' </summary>
    Dim mapaddDirectory As String

    ''' <summary>
    ''' Runs when the form first loads, before it is shown, so the directory is set before any later
    ''' handler can read it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the current working directory, which need not be the executable's folder.
        mapaddDirectory = Directory.GetCurrentDirectory()

    End Sub

End Class
