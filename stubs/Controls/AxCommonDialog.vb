' Stand-in for AxMSComDlg.AxCommonDialog, the ActiveX common dialog control, which needs COM and
' is not to be had here. ShowOpen shows a Windows Forms OpenFileDialog with the title and filter
' that the caller set.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxMSComDlg

    Public Class AxCommonDialog
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>The saved ActiveX state from the form's resources; nothing here reads it.</summary>
        Public Property OcxState As AxHost.State
        Public Property DialogTitle As String = ""
        Public Property Filter As String = ""

        Public Sub New()
            ' The dialog control has no face of its own on the form.
            Visible = False
        End Sub

        Public Sub ShowOpen()
            Using dialog As New OpenFileDialog()
                dialog.Title = DialogTitle
                dialog.Filter = Filter
                dialog.ShowDialog()
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
