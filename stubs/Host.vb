' Stand-in for the host web-page editor (its kernel, its object wrapper and its helper that prepares
' controls), which is not to be had: it holds only the members that LMPaypal calls.

Namespace Global.LMHypKernelWrp9

  Public Class CLMKernel
    ' The language the host runs in, as "xx-YY".
    Public ApplicationLanguage As String = "en-US"
    ' Every object pushed for undo, in order.
    Public UndoEntries As New List(Of CLMObject)

    Public Sub GetAppliactionLanguage(ByRef l As String)
      l = ApplicationLanguage
    End Sub

    Public Sub PushUndoModifyObject(ByVal obj As CLMObject, ByVal blnGroup As Boolean)
      UndoEntries.Add(obj)
    End Sub
  End Class

  Public Class CLMObject
    Private m_kernel As CLMKernel

    Public Sub New(ByVal kernel As CLMKernel)
      m_kernel = kernel
    End Sub

    Public Sub GetKernel(ByRef kernel As CLMKernel)
      kernel = m_kernel
    End Sub
  End Class

End Namespace

Namespace Global.LMWebCreatorKernelRes9

  Public Module VBHelpers
    ' The host prepares a tab's controls here; the stand-in leaves them as the resources set them.
    Public Sub LMInitControls(ByVal controls As System.Windows.Forms.Control.ControlCollection, ByVal kernel As LMHypKernelWrp9.CLMKernel)
    End Sub
  End Module

End Namespace
