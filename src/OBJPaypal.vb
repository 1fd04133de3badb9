' The PayPal button object on the page: what its tab shows and edits, and its size.
Public Class OBJPaypal
  ' 0 "Buy Now", 1 "Add to Cart", 2 "View Cart".
  Public m_buttype As Integer
  Public m_email As String = ""
  Public m_productname As String = ""
  Public m_productprice As String = ""
  Public m_currencystr As String = "EUR"
  Public m_morethanone As Boolean
  Public m_width As Integer
  Public m_height As Integer

  ' Sets the object's size to that of the PayPal button of the current type.
  Public Sub UpdateSize()
    Select Case m_buttype
      Case 0
        m_width = 107
        m_height = 26
      Case 1
        m_width = 120
        m_height = 26
      Case Else
        m_width = 130
        m_height = 32
    End Select
  End Sub
End Class
