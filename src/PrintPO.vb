''' <summary>
''' The program's start: reads one PO file and shows it through RPO4Mirevio's print preview.
''' The PO file is DataSet XML: one PO element (PoNo, PoDate, DeliveryDate, PaymentTerms, SupplierName,
''' SupplierAddress, StoreName, StoreAddress, DeliveryAddress, InvoiceAddress, Narration) and one
''' Item element (ItemName, Qty, UOM, Rate) per line.
''' </summary>
Module PrintPO

    Sub Main(ByVal args As String())
        Dim po As New DataSet
        po.ReadXml(args(0))
        Dim report As New RPO4Mirevio
        FillReport(report, po)
        report.ShowPreviewDialog()
    End Sub

    Sub FillReport(ByVal report As RPO4Mirevio, ByVal po As DataSet)
        Dim hdr As DataRow = po.Tables("PO").Rows(0)
        report.HrStoreName.Text = hdr("StoreName").ToString
        report.XrStoreName.Text = hdr("StoreName").ToString
        report.XrStoreName1.Text = hdr("StoreName").ToString
        report.CellStoreAddress1.Text = hdr("StoreAddress").ToString
        report.SupplierHr.Text = hdr("SupplierName").ToString
        report.CellSupplierAddress.Text = hdr("SupplierAddress").ToString
        report.CellPoNo.Text = hdr("PoNo").ToString
        report.CellPoDate.Text = FormatDate(hdr("PoDate"))
        report.CellDeliveryDate.Text = FormatDate(hdr("DeliveryDate"))
        report.XrPaymentTerms.Text = hdr("PaymentTerms").ToString
        report.XrCelltoAddress.Text = hdr("DeliveryAddress").ToString
        report.XrInvoceAddress.Text = hdr("InvoiceAddress").ToString
        report.XrRemarks.Text = hdr("Narration").ToString

        Dim items As New DataTable("Item")
        items.Columns.Add("Sno", GetType(Integer))
        items.Columns.Add("ItemName", GetType(String))
        items.Columns.Add("Qty", GetType(Decimal))
        items.Columns.Add("UOM", GetType(String))
        items.Columns.Add("Rate", GetType(Decimal))
        items.Columns.Add("Amount", GetType(Decimal))
        Dim totQty, totAmount As Decimal
        For Each item As DataRow In po.Tables("Item").Rows
            Dim qty As Decimal = XmlConvert.ToDecimal(item("Qty").ToString)
            Dim rate As Decimal = XmlConvert.ToDecimal(item("Rate").ToString)
            Dim amount As Decimal = Math.Round(qty * rate, 2, MidpointRounding.AwayFromZero)
            items.Rows.Add(items.Rows.Count + 1, item("ItemName"), qty, item("UOM"), rate, amount)
            totQty += qty
            totAmount += amount
        Next
        report.DetailReport.DataSource = items
        report.XrSno.DataBindings.Add("Text", items, "Sno")
        report.XrItemName.DataBindings.Add("Text", items, "ItemName")
        report.XrQty.DataBindings.Add("Text", items, "Qty")
        report.XrUom.DataBindings.Add("Text", items, "UOM")
        report.XrRate.DataBindings.Add("Text", items, "Rate", "{0:0.00##}")
        report.XrAmount.DataBindings.Add("Text", items, "Amount", "{0:0.00}")

        report.XrTotQty.Text = totQty.ToString
        report.XrTotAmount.Text = totAmount.ToString("0.00")
        report.XrAmountInWords.Text = AmountInWords(totAmount)
    End Sub

    Private Function FormatDate(ByVal value As Object) As String
        Return XmlConvert.ToDateTime(value.ToString, XmlDateTimeSerializationMode.Unspecified).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function

    Private ReadOnly Ones() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
        "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
    Private ReadOnly ScaleValues() As Long = {10000000, 100000, 1000, 100}
    Private ReadOnly ScaleNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

    ''' <summary>The amount in words, Indian numbering: "Rupees ... [and Paise ...] Only".</summary>
    Function AmountInWords(ByVal amount As Decimal) As String
        amount = Math.Round(amount, 2, MidpointRounding.AwayFromZero)
        Dim rupees As Long = CLng(Math.Truncate(amount))
        Dim paise As Long = CLng((amount - rupees) * 100)
        Dim words As String = "Rupees " & NumberInWords(rupees)
        If paise > 0 Then words &= " and Paise " & NumberInWords(paise)
        Return words & " Only"
    End Function

    Private Function NumberInWords(ByVal n As Long) As String
        For i As Integer = 0 To ScaleValues.Length - 1
            If n >= ScaleValues(i) Then
                Dim rest As Long = n Mod ScaleValues(i)
                Return NumberInWords(n \ ScaleValues(i)) & " " & ScaleNames(i) & If(rest > 0, " " & NumberInWords(rest), "")
            End If
        Next
        If n >= 20 Then Return Tens(CInt(n \ 10)) & If(n Mod 10 > 0, " " & Ones(CInt(n Mod 10)), "")
        Return Ones(CInt(n))
    End Function

End Module
