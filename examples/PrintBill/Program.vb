''' <summary>
''' Does the host's part for one bill: PrintBill STORECODE DATE SERIES NUMBER prints the filled report as
''' text, each control that holds text by name, then the product rows through the detail cells' bindings.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 4 Then
            Console.Error.WriteLine("usage: PrintBill STORECODE DATE SERIES NUMBER")
            Return 2
        End If
        Dim print As IBillPrint = New BelriDex()
        print.StoreCode = CInt(args(0))
        print.TransactionDate = CDate(args(1))
        print.TransactionSeries = args(2)
        print.TransactionNumber = CInt(args(3))
        Dim report As XtraReport
        Try
            report = CType(print.CreatePrint(), XtraReport)
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try

        Dim bound As New List(Of XRControl)
        For Each control In report.Bands.SelectMany(AddressOf Tree)
            If control.DataBindings.Count > 0 Then
                bound.Add(control)
            ElseIf control.Text <> "" Then
                Console.WriteLine(control.Name & ": " & control.Text)
            End If
        Next
        Dim data = CType(report.DataSource, DataSet)
        For Each row As DataRow In data.Tables(report.DataMember).Rows
            Dim cells = bound.Select(Function(c) row(c.DataBindings(0).DataMember.Split("."c)(1)).ToString())
            Console.WriteLine(String.Join(" | ", cells))
        Next
        Return 0
    End Function

    ' A control and all that it holds: a table holds rows, a row holds cells, others hold controls.
    Private Iterator Function Tree(control As XRControl) As IEnumerable(Of XRControl)
        Yield control
        Dim children As IEnumerable(Of XRControl) = control.Controls
        If TypeOf control Is XRTable Then children = CType(control, XRTable).Rows
        If TypeOf control Is XRTableRow Then children = CType(control, XRTableRow).Cells
        For Each child In children
            For Each inner In Tree(child)
                Yield inner
            Next
        Next
    End Function

End Module
