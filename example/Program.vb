' Example host: does the host editor's part, opening the PayPal tab on one object and printing what
' the tab changed when its window closes.
Module Program

  ' Arguments, each optional: button type, e-mail, product name, price, currency code, more-than-one.
  Sub Main(ByVal args() As String)
    Dim kernel As New CLMKernel
    Dim obj As New CLMObject(kernel)
    Dim paypal As New OBJPaypal
    If args.Length > 0 Then paypal.m_buttype = CInt(args(0))
    If args.Length > 1 Then paypal.m_email = args(1)
    If args.Length > 2 Then paypal.m_productname = args(2)
    If args.Length > 3 Then paypal.m_productprice = args(3)
    If args.Length > 4 Then paypal.m_currencystr = args(4)
    If args.Length > 5 Then paypal.m_morethanone = CBool(args(5))
    paypal.UpdateSize()

    Dim tab As New TabPaypal(paypal, obj)
    tab.Init()
    Dim form As New Form
    form.Text = "PayPal"
    form.ClientSize = tab.Size
    tab.Dock = DockStyle.Fill
    form.Controls.Add(tab)
    Application.Run(form)

    Console.WriteLine("button type: " & paypal.m_buttype)
    Console.WriteLine("e-mail: " & paypal.m_email)
    Console.WriteLine("product name: " & paypal.m_productname)
    Console.WriteLine("price: " & paypal.m_productprice)
    Console.WriteLine("currency: " & paypal.m_currencystr)
    Console.WriteLine("more than one: " & paypal.m_morethanone)
    Console.WriteLine("width: " & paypal.m_width)
    Console.WriteLine("height: " & paypal.m_height)
    Console.WriteLine("undo entries: " & kernel.UndoEntries.Count)
  End Sub

End Module
