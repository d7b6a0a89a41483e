' Stand-in for AxKsOCX.AxVoice, the wrapper of a third-party voice ActiveX control.
' There is no COM here, so this plain control only holds what VerUP's designer code sets
' (OcxState and ISupportInitialize); it shows nothing and speaks nothing.
Namespace Global.AxKsOCX
	Public Class AxVoice
		Inherits System.Windows.Forms.Control
		Implements System.ComponentModel.ISupportInitialize

		Public Property OcxState As System.Windows.Forms.AxHost.State

		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
	End Class
End Namespace
