' Each test opens a real TabPaypal on a real OBJPaypal and the host stand-in, as the host does, and
' drives its controls as a user does.
Public Class TabPaypalTests

  ''' <summary>
  ''' xUnit makes a new instance of the class for each test, so every test starts with its own
  ''' kernel and object, and the undo counts below begin at zero.
  ''' </summary>
  Private kernel As New CLMKernel
  Private paypal As New OBJPaypal

  ''' <summary>
  ''' Builds the tab the way the host does, constructor then Init, so the fields a test sets on
  ''' paypal beforehand are the ones Init loads into the controls.
  ''' </summary>
  Private Function Open() As TabPaypal
    Dim tab As New TabPaypal(paypal, New CLMObject(kernel))
    tab.Init()
    Return tab
  End Function

  ''' <summary>
  ''' Passing True searches nested containers such as PanelProduct; the (0) index throws if no
  ''' control has that name, and CType throws if it has another type.
  ''' </summary>
  Private Shared Function Find(Of T As Control)(ByVal tab As TabPaypal, ByVal name As String) As T
    Return CType(tab.Controls.Find(name, True)(0), T)
  End Function

  ' Raises a key or focus event on a control, as the user's key press or click elsewhere does.
  Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
    ' OnKeyUp and OnLostFocus are protected members of Control, so they are reached by reflection
    ' with NonPublic; this runs the tab's handlers without a real keyboard or focus change.
    GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
  End Sub

  <Fact>
  Public Sub OpeningShowsStoredValuesAndPushesNoUndo()
    ' "de-CH" lets the test check that the language is split into lang "de" and slang "CH".
    kernel.ApplicationLanguage = "de-CH"
    paypal.m_buttype = 1
    paypal.m_email = "shop@example.org"
    paypal.m_productname = "Mug"
    paypal.m_productprice = "9.90"
    paypal.m_currencystr = "USD"
    paypal.m_morethanone = True
    Dim tab = Open()

    Assert.Equal("de", tab.lang)
    Assert.Equal("CH", tab.slang)
    Assert.Equal("Add to Cart", Find(Of ComboBox)(tab, "ComboButType").SelectedItem)
    Assert.Equal("shop@example.org", Find(Of TextBox)(tab, "TextEmail").Text)
    Assert.Equal("Mug", Find(Of TextBox)(tab, "TextProductName").Text)
    Assert.Equal("9.90", Find(Of TextBox)(tab, "TextProductPrice").Text)
    Assert.Equal("U.S. Dollar (USD)", Find(Of ComboBox)(tab, "ComboCurrency").SelectedItem)
    Assert.True(Find(Of CheckBox)(tab, "CheckMoreThanOne").Checked)
    ' Filling the controls on opening must not count as a user edit, so no undo entry may appear.
    Assert.Empty(kernel.UndoEntries)

    ' The assertion expects a second Init not to reload the boxes from the object.
    paypal.m_email = "other@example.org"
    tab.Init()
    Assert.Equal("shop@example.org", Find(Of TextBox)(tab, "TextEmail").Text)
  End Sub

  ''' <summary>
  ''' Type 7 lands on index 2, as UpdateSize's Case Else treats any other number as "View Cart"; the
  ''' product panel is expected on for types 0 and 1, the check box only for 0.
  ''' </summary>
  <Theory>
  <InlineData(0, 0, True, True)>
  <InlineData(1, 1, True, False)>
  <InlineData(7, 2, False, False)>
  Public Sub OpeningShowsButtonType(ByVal buttype As Integer, ByVal index As Integer, ByVal product As Boolean, ByVal more As Boolean)
    paypal.m_buttype = buttype
    Dim tab = Open()
    Assert.Equal(index, Find(Of ComboBox)(tab, "ComboButType").SelectedIndex)
    Assert.Equal(product, Find(Of Panel)(tab, "PanelProduct").Enabled)
    Assert.Equal(more, Find(Of CheckBox)(tab, "CheckMoreThanOne").Enabled)
  End Sub

  <Fact>
  Public Sub OpeningLeavesCurrencyUnselectedWhenNoEntryMatches()
    paypal.m_currencystr = "XYZ"
    Assert.Equal(-1, Find(Of ComboBox)(Open(), "ComboCurrency").SelectedIndex)
  End Sub

  <Theory>
  <InlineData(2, 0, 107, 26, True, True)>
  <InlineData(0, 1, 120, 26, True, False)>
  <InlineData(0, 2, 130, 32, False, False)>
  Public Sub ChoosingButtonTypeStoresItAndResizes(ByVal from As Integer, ByVal index As Integer, ByVal width As Integer, ByVal height As Integer, ByVal product As Boolean, ByVal more As Boolean)
    paypal.m_buttype = from
    Dim tab = Open()
    ' Setting SelectedIndex raises the change handler as a user's choice does, so one undo entry
    ' is expected; sizes follow UpdateSize, e.g. index 1 gives 120 by 26.
    Find(Of ComboBox)(tab, "ComboButType").SelectedIndex = index
    Assert.Single(kernel.UndoEntries)
    Assert.Equal(index, paypal.m_buttype)
    Assert.Equal(product, Find(Of Panel)(tab, "PanelProduct").Enabled)
    Assert.Equal(more, Find(Of CheckBox)(tab, "CheckMoreThanOne").Enabled)
    Assert.Equal(width, paypal.m_width)
    Assert.Equal(height, paypal.m_height)
  End Sub

  ' Enter stores a changed text once; leaving the box unchanged stores and pushes nothing.
  <Theory>
  <InlineData("TextEmail", "m_email")>
  <InlineData("TextProductName", "m_productname")>
  <InlineData("TextProductPrice", "m_productprice")>
  Public Sub EnterOrLeavingStoresAChangedText(ByVal box As String, ByVal field As String)
    Dim text = Find(Of TextBox)(Open(), box)
    text.Text = "typed"
    Raise(text, "OnKeyUp", New KeyEventArgs(Keys.Enter))
    Assert.Equal("typed", CallByName(paypal, field, CallType.Get))
    Assert.Single(kernel.UndoEntries)

    ' Leaving with the text already stored must push nothing, so the count stays 1 until the text
    ' differs.
    Raise(text, "OnLostFocus", EventArgs.Empty)
    Assert.Single(kernel.UndoEntries)
    text.Text = "retyped"
    Raise(text, "OnLostFocus", EventArgs.Empty)
    Assert.Equal("retyped", CallByName(paypal, field, CallType.Get))
    Assert.Equal(2, kernel.UndoEntries.Count)
  End Sub

  <Theory>
  <InlineData("TextEmail", "m_email")>
  <InlineData("TextProductName", "m_productname")>
  <InlineData("TextProductPrice", "m_productprice")>
  Public Sub EscapePutsTheStoredTextBack(ByVal box As String, ByVal field As String)
    CallByName(paypal, field, CallType.Let, "stored")
    Dim text = Find(Of TextBox)(Open(), box)
    text.Text = "typo"
    Raise(text, "OnKeyUp", New KeyEventArgs(Keys.Escape))
    Assert.Equal("stored", text.Text)
    ' 6 is the length of "stored": the caret is expected at the end of the restored text.
    Assert.Equal(6, text.SelectionStart)
    Assert.Equal("stored", CallByName(paypal, field, CallType.Get))
    Assert.Empty(kernel.UndoEntries)
  End Sub

  <Fact>
  Public Sub ChoosingCurrencyStoresItsCode()
    Dim combo = Find(Of ComboBox)(Open(), "ComboCurrency")
    ' The list shows names, and the code in the parentheses is what is stored.
    combo.SelectedIndex = combo.FindStringExact("Swiss Franc (CHF)")
    Assert.Equal("CHF", paypal.m_currencystr)
    Assert.Single(kernel.UndoEntries)

    ' An entry with no code in parentheses is expected to store "EUR", not keep "CHF".
    combo.SelectedIndex = combo.Items.Add("Gift voucher")
    Assert.Equal("EUR", paypal.m_currencystr)
  End Sub

  <Fact>
  Public Sub CheckingMoreThanOneStoresIt()
    ' Setting Checked in code raises the same change event as a click.
    Find(Of CheckBox)(Open(), "CheckMoreThanOne").Checked = True
    Assert.True(paypal.m_morethanone)
    Assert.Single(kernel.UndoEntries)
  End Sub

End Class
