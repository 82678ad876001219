Public Class PrintPOTests

    Private Const PoXml As String = "<PurchaseOrder><PO><PoNo>MI/PO/7</PoNo><PoDate>2026-03-05</PoDate><DeliveryDate>2026-04-01</DeliveryDate>" & _
        "<PaymentTerms>Advance</PaymentTerms><SupplierName>Supplier</SupplierName><SupplierAddress>S1" & vbLf & "S2</SupplierAddress>" & _
        "<StoreName>Store</StoreName><StoreAddress>A1</StoreAddress><DeliveryAddress>D1</DeliveryAddress><InvoiceAddress>I1</InvoiceAddress>" & _
        "<Narration>Navy</Narration></PO>" & _
        "<Item><ItemName>Button</ItemName><Qty>100</Qty><UOM>Nos</UOM><Rate>1.25</Rate></Item>" & _
        "<Item><ItemName>Zip</ItemName><Qty>2.5</Qty><UOM>Kgs</UOM><Rate>400</Rate></Item>" & _
        "<Item><ItemName>Label</ItemName><Qty>10</Qty><UOM>Nos</UOM><Rate>0.05</Rate></Item>" & _
        "<Item><ItemName>Thread</ItemName><Qty>2.5</Qty><UOM>Kgs</UOM><Rate>10.25</Rate></Item>" & _
        "<Item><ItemName>Hook</ItemName><Qty>15</Qty><UOM>Nos</UOM><Rate>0.085</Rate></Item></PurchaseOrder>"

    <Fact()> _
    Public Sub FillReport_PutsThePoIntoTheReport()
        Dim po As New DataSet
        po.ReadXml(New StringReader(PoXml))
        Dim report As New RPO4Mirevio
        PrintPO.FillReport(report, po)

        Assert.Equal("Store", report.HrStoreName.Text)
        Assert.Equal("Store", report.XrStoreName1.Text)
        Assert.Equal("S1" & vbLf & "S2", report.CellSupplierAddress.Text)
        Assert.Equal("MI/PO/7", report.CellPoNo.Text)
        Assert.Equal("05/03/2026", report.CellPoDate.Text)
        Assert.Equal("01/04/2026", report.CellDeliveryDate.Text)
        Assert.Equal("D1", report.XrCelltoAddress.Text)
        Assert.Equal("I1", report.XrInvoceAddress.Text)
        Assert.Equal("Navy", report.XrRemarks.Text)

        Dim items As DataTable = report.DetailReport.DataSource
        Assert.Equal(5, items.Rows.Count)
        Dim sno = report.XrSno.DataBindings(0), rate = report.XrRate.DataBindings(0), amount = report.XrAmount.DataBindings(0)
        Assert.Equal({"1", "2", "3", "4", "5"}, From r As DataRow In items.Rows Select String.Format(sno.FormatString, r(sno.DataMember)))
        Assert.Equal({"1.25", "400.00", "0.05", "10.25", "0.085"}, From r As DataRow In items.Rows Select String.Format(rate.FormatString, r(rate.DataMember)))
        Assert.Equal({"125.00", "1000.00", "0.50", "25.63", "1.28"}, From r As DataRow In items.Rows Select String.Format(amount.FormatString, r(amount.DataMember)))
        ' The total is the sum of the line amounts as printed, each in paise.
        Assert.Equal("130.0", report.XrTotQty.Text)
        Assert.Equal("1152.41", report.XrTotAmount.Text)
        Assert.Equal("Rupees One Thousand One Hundred Fifty Two and Paise Forty One Only", report.XrAmountInWords.Text)
    End Sub

    <Theory()> _
    <InlineData("15", "Rupees Fifteen Only")> _
    <InlineData("40", "Rupees Forty Only")> _
    <InlineData("99", "Rupees Ninety Nine Only")> _
    <InlineData("100", "Rupees One Hundred Only")> _
    <InlineData("1005", "Rupees One Thousand Five Only")> _
    <InlineData("123456.50", "Rupees One Lakh Twenty Three Thousand Four Hundred Fifty Six and Paise Fifty Only")> _
    <InlineData("12000000", "Rupees One Crore Twenty Lakh Only")> _
    <InlineData("250000000", "Rupees Twenty Five Crore Only")> _
    <InlineData("10.05", "Rupees Ten and Paise Five Only")> _
    <InlineData("0.999", "Rupees One Only")> _
    Public Sub AmountInWords_IndianNumbering(ByVal amount As String, ByVal words As String)
        Assert.Equal(words, PrintPO.AmountInWords(Decimal.Parse(amount, Globalization.CultureInfo.InvariantCulture)))
    End Sub

End Class
