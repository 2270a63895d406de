' Stand-in for the ActiveX common dialog control, which can't be had here (no COM). It keeps
' only the members that FrmMatricula uses; ShowOpen hands on to the Windows Forms
' OpenFileDialog. OcxState is kept but not used, and Flags is stored only.
Public Class AxCommonDialog
    Inherits Control
    Implements ISupportInitialize

    Public Property FileName As String = ""
    Public Property Flags As Integer
    Public Property Filter As String
    Public Property OcxState As AxHost.State

    ''' <summary>
    ''' OK puts the chosen path in FileName; Cancel leaves FileName as it is.
    ''' </summary>
    Public Sub ShowOpen()
        Using dlg As New OpenFileDialog
            dlg.Filter = Filter
            If dlg.ShowDialog() = DialogResult.OK Then
                FileName = dlg.FileName
            End If
        End Using
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
