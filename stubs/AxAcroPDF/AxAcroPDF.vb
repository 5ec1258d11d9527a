' Stand-in for the embedded Acrobat PDF viewer (an ActiveX control that can't be had here).
' It renders no PDF: it only shows, in the control, the name of the file it was given.
Namespace AxAcroPDFLib
    Public Class AxAcroPDF
        Inherits System.Windows.Forms.Label
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub New()
            TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        End Sub

        Public Sub LoadFile(ByVal fileName As String)
            Text = fileName
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
