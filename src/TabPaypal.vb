' Binds a tab control to an OBJPaypal model, loading its fields into the controls and writing
' edits back. The constructor reads the kernel and application language, and Init fills the
' controls once before setting m_blnInitDone. Selection and check handlers do nothing until that
' flag is set, so filling the controls records no undo. Each real edit pushes an undo entry for
' m_objwrp before changing the model. Text boxes commit on Enter or focus loss and revert on
' Escape.
Imports System.Drawing
Imports System.Windows.Forms
Imports LMWebCreatorKernelRes9.VBHelpers

Public Class TabPaypal

  Public m_objwrp As LMHypKernelWrp9.CLMObject
  Public m_paypal As OBJPaypal
  Public m_kernel As LMHypKernelWrp9.CLMKernel
  Public lang As String
  Public slang As String
  ''' <summary>
  ''' Set only at the end of Init, so handlers fired by FillPaypalTab's own assignments are ignored.
  ''' </summary>
  Dim m_blnInitDone As Boolean = False

  Public Sub New(ByVal objmanage As OBJPaypal, ByVal obj As LMHypKernelWrp9.CLMObject)
    MyBase.New()
    m_paypal = objmanage
    m_objwrp = obj

    Dim sl() As String
    Dim l As String
    m_objwrp.GetKernel(m_kernel)
    m_kernel.GetAppliactionLanguage(l)
    ' Expects a hyphenated tag: "en-US" gives lang "en" and slang "US". A tag without a hyphen
    ' makes sl(1) throw.
    sl = l.Split("-"c)
    lang = sl(0)
    slang = sl(1)
    InitializeComponent()
    LMInitControls(Me.Controls, m_kernel)
  End Sub

  Public Sub Init()
    ' Repeat calls return at once, so controls are filled only once.
    If (m_blnInitDone) Then Exit Sub

    FillPaypalTab()


    m_blnInitDone = True
  End Sub

  Private Sub FillPaypalTab()
    ' Type 0 enables the product panel and the quantity check, type 1 only the panel, and any
    ' other value is shown as index 2 with both disabled.
    Select Case m_paypal.m_buttype
      Case 0
        PanelProduct.Enabled = True
        ComboButType.SelectedIndex = 0
        CheckMoreThanOne.Enabled = True
      Case 1
        PanelProduct.Enabled = True
        ComboButType.SelectedIndex = 1
        CheckMoreThanOne.Enabled = False
      Case Else
        PanelProduct.Enabled = False
        ComboButType.SelectedIndex = 2
        CheckMoreThanOne.Enabled = False
    End Select

    TextEmail.Text = m_paypal.m_email

    TextProductName.Text = m_paypal.m_productname
    TextProductPrice.Text = m_paypal.m_productprice

    Dim i As Integer
    Dim csdisp As String
    For i = 0 To ComboCurrency.Items.Count - 1
      csdisp = ComboCurrency.Items(i).ToString
      ' Looks for the code in parentheses, so "EUR" matches an item such as "Euro (EUR)". If no
      ' item matches, the selection is left as it was.
      If csdisp.IndexOf("(" + m_paypal.m_currencystr + ")") >= 0 Then ComboCurrency.SelectedIndex = i : Exit For
    Next

    CheckMoreThanOne.Checked = m_paypal.m_morethanone
  End Sub

#Region "Handlers"

  Private Sub ComboButType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboButType.SelectedIndexChanged
    If (Not m_blnInitDone) Then Exit Sub
    ' The undo entry is pushed before m_buttype changes, so undo restores the earlier type.
    m_kernel.PushUndoModifyObject(m_objwrp, False)

    Select Case ComboButType.SelectedIndex
      Case 0
        m_paypal.m_buttype = 0
        PanelProduct.Enabled = True
        CheckMoreThanOne.Enabled = True
      Case 1
        m_paypal.m_buttype = 1
        PanelProduct.Enabled = True
        CheckMoreThanOne.Enabled = False
      Case 2
        m_paypal.m_buttype = 2
        PanelProduct.Enabled = False
        CheckMoreThanOne.Enabled = False
    End Select

    m_paypal.UpdateSize()
  End Sub

  Private Sub TextEmail_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEmail.KeyUp
    If e.KeyCode = Keys.Enter Then
      ' Enter commits through the same path as losing focus.
      TextEmail_LostFocus(Nothing, Nothing)
    End If
    If e.KeyCode = Keys.Escape Then
      ' Escape discards the typed text by reloading the model value and putting the caret at the
      ' end.
      TextEmail.Text = m_paypal.m_email
      TextEmail.SelectionStart = TextEmail.Text.Length
    End If
  End Sub

  Private Sub TextEmail_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEmail.LostFocus
    Try
      ' An unchanged value returns early, so no empty undo entry is pushed.
      If m_paypal.m_email = TextEmail.Text Then Return

      m_kernel.PushUndoModifyObject(m_objwrp, False)

      m_paypal.m_email = TextEmail.Text

    Catch
    End Try
  End Sub

  Private Sub TextProductName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextProductName.KeyUp
    If e.KeyCode = Keys.Enter Then
      TextProductName_LostFocus(Nothing, Nothing)
    End If
    If e.KeyCode = Keys.Escape Then
      TextProductName.Text = m_paypal.m_productname
      TextProductName.SelectionStart = TextProductName.Text.Length
    End If
  End Sub

  Private Sub TextProductName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextProductName.LostFocus
    Try
      If m_paypal.m_productname = TextProductName.Text Then Return

      m_kernel.PushUndoModifyObject(m_objwrp, False)

      m_paypal.m_productname = TextProductName.Text

    Catch
    End Try
  End Sub

  Private Sub TextProductPrice_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextProductPrice.KeyUp
    If e.KeyCode = Keys.Enter Then
      TextProductPrice_LostFocus(Nothing, Nothing)
    End If
    If e.KeyCode = Keys.Escape Then
      TextProductPrice.Text = m_paypal.m_productprice
      TextProductPrice.SelectionStart = TextProductPrice.Text.Length
    End If
  End Sub

  Private Sub TextProductPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextProductPrice.LostFocus
    Try
      ' The price is compared and stored as raw text, with no numeric parsing.
      If m_paypal.m_productprice = TextProductPrice.Text Then Return

      m_kernel.PushUndoModifyObject(m_objwrp, False)

      m_paypal.m_productprice = TextProductPrice.Text
    Catch
    End Try
  End Sub

  Private Sub ComboCurrency_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboCurrency.SelectedIndexChanged
    If (Not m_blnInitDone) Then Exit Sub

    m_kernel.PushUndoModifyObject(m_objwrp, False)

    Dim csdisp As String
    Dim i As Integer
    csdisp = ComboCurrency.Items(ComboCurrency.SelectedIndex).ToString
    i = csdisp.IndexOf("(")
    If i >= 0 Then
      ' Takes the three characters after the first "(": "Euro (EUR)" gives "EUR". An item without
      ' "(" falls back to "EUR".
      m_paypal.m_currencystr = csdisp.Substring(i + 1, 3)
    Else
      m_paypal.m_currencystr = "EUR"
    End If
  End Sub

  Private Sub CheckMoreThanOne_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMoreThanOne.CheckedChanged
    If (Not m_blnInitDone) Then Exit Sub
    m_kernel.PushUndoModifyObject(m_objwrp, False)

    ' Stored whatever the box's enabled state, so a value set under type 0 stays in the model
    ' after a switch to another type.
    m_paypal.m_morethanone = CheckMoreThanOne.Checked
  End Sub


#End Region


End Class
