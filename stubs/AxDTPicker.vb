' Stand-in for the ActiveX DTPicker of Windows Common Controls-2 (AxMSComCtl2.AxDTPicker),
' which can't be hosted here: WinForms' own DateTimePicker with the members Form1 sets on it.
Namespace AxMSComCtl2

    Public Class AxDTPicker
        Inherits System.Windows.Forms.DateTimePicker
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
