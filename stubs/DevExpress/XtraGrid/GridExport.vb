' Stand-in for DevExpress XtraGrid export and printing (not available here): writes the view as shown
' (columns, filtered/sorted/grouped rows, summaries) to .xlsx through EPPlus, to PDF through PDFsharp
' (DejaVu fonts) and into a print preview window.
Namespace Global.DevExpress.XtraGrid

    Friend Module GridExport

        Private Const FontDir As String = "/usr/share/fonts/truetype/dejavu/"
        Private Const BaseSize As Double = 9

        Private Class DejaVuResolver
            Implements PdfSharp.Fonts.IFontResolver
            Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As PdfSharp.Fonts.FontResolverInfo Implements PdfSharp.Fonts.IFontResolver.ResolveTypeface
                Return New PdfSharp.Fonts.FontResolverInfo(If(isBold, "DejaVuSans-Bold", "DejaVuSans"))
            End Function
            Public Function GetFont(faceName As String) As Byte() Implements PdfSharp.Fonts.IFontResolver.GetFont
                Return IO.File.ReadAllBytes(FontDir & faceName & ".ttf")
            End Function
        End Class

        ' One drawing step of the laid-out table, in points: a text, or a shaded box when Text is Nothing.
        Private Class Op
            Public Text As String, Bold As Boolean, X As Double, Y As Double, W As Double, H As Double
        End Class

        Private Function Title(v As DevExpress.XtraGrid.Views.Grid.GridView) As String
            ' Only the plain text of RtfPageHeader is kept here, so its RTF formatting, which
            ' DevExpress renders, is lost.
            Dim t = v.OptionsPrint.RtfPageHeader
            If t IsNot Nothing AndAlso t.TrimStart().StartsWith("{\rtf") Then
                Using r As New RichTextBox
                    r.Rtf = t : t = r.Text
                End Using
            End If
            Return If(t, "").Trim()
        End Function

        Private Function XFont(bold As Boolean, size As Double) As PdfSharp.Drawing.XFont
            If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then PdfSharp.Fonts.GlobalFontSettings.FontResolver = New DejaVuResolver
            Return New PdfSharp.Drawing.XFont("DejaVu Sans", size, If(bold, PdfSharp.Drawing.XFontStyleEx.Bold, PdfSharp.Drawing.XFontStyleEx.Regular))
        End Function

        ' Lays the table out on pages of the given size (points): title, header row repeated on every
        ' page, group rows, data rows and footer; the font shrinks so that all columns fit the width.
        Private Function Layout(v As DevExpress.XtraGrid.Views.Grid.GridView, pw As Double, ph As Double, ByRef size As Double) As List(Of List(Of Op))
            Const M As Double = 28
            Dim g = PdfSharp.Drawing.XGraphics.CreateMeasureContext(New PdfSharp.Drawing.XSize(pw, ph), PdfSharp.Drawing.XGraphicsUnit.Point, PdfSharp.Drawing.XPageDirection.Downwards)
            Dim fr = XFont(False, BaseSize), fb = XFont(True, BaseSize)
            Dim n = v.Shown.Count
            Dim w(Math.Max(n, 1) - 1) As Double
            For k = 0 To n - 1
                w(k) = g.MeasureString(v.Shown(k).HeaderText, fb).Width
                For Each ln In v.Lines
                    If ln.Kind <> 1 Then w(k) = Math.Max(w(k), g.MeasureString(ln.Texts(k), If(ln.Kind = 2, fb, fr)).Width)
                Next
                w(k) += 6
            Next
            Dim scale = Math.Min(1, (pw - 2 * M) / Math.Max(1, w.Sum()))
            size = BaseSize * scale
            Dim rh = size * 1.7, pages As New List(Of List(Of Op)), page As List(Of Op) = Nothing, y = 0.0
            Dim t = Title(v)
            Dim addRow = Sub(texts As String(), bold As Boolean, shade As Boolean)
                             If page Is Nothing OrElse y + rh > ph - M Then
                                 page = New List(Of Op) : pages.Add(page) : y = M
                                 If pages.Count = 1 AndAlso t <> "" Then page.Add(New Op With {.Text = t, .Bold = True, .X = M, .Y = y}) : y += rh * 1.5
                                 page.Add(New Op With {.X = M, .Y = y, .W = w.Sum() * scale, .H = rh})
                                 Dim hx = M
                                 For k = 0 To n - 1
                                     page.Add(New Op With {.Text = v.Shown(k).HeaderText, .Bold = True, .X = hx + 3 * scale, .Y = y + rh * 0.2}) : hx += w(k) * scale
                                 Next
                                 y += rh
                             End If
                             If shade Then page.Add(New Op With {.X = M, .Y = y, .W = w.Sum() * scale, .H = rh})
                             Dim x = M
                             For k = 0 To texts.Length - 1
                                 page.Add(New Op With {.Text = texts(k), .Bold = bold, .X = x + 3 * scale, .Y = y + rh * 0.2}) : x += If(k < n, w(k), 0) * scale
                             Next
                             y += rh
                         End Sub
            For Each ln In v.Lines
                Select Case ln.Kind
                    Case 0 : addRow(ln.Texts, False, False)
                    Case 1 : addRow(New String() {New String(" "c, ln.Level * 4) & ln.Text}, True, True)
                    Case 2 : addRow(ln.Texts, True, True)
                End Select
            Next
            If pages.Count = 0 Then addRow(New String() {}, False, False)
            Return pages
        End Function

        Friend Sub ToPdf(v As DevExpress.XtraGrid.Views.Grid.GridView, path As String)
            Dim size As Double
            Dim pages = Layout(v, 842, 595, size)
            Dim d As New PdfSharp.Pdf.PdfDocument
            Dim fr = XFont(False, size), fb = XFont(True, size)
            For Each ops In pages
                Dim p = d.AddPage()
                p.Width = PdfSharp.Drawing.XUnit.FromPoint(842) : p.Height = PdfSharp.Drawing.XUnit.FromPoint(595)
                Using g = PdfSharp.Drawing.XGraphics.FromPdfPage(p)
                    For Each o In ops
                        If o.Text Is Nothing Then
                            g.DrawRectangle(PdfSharp.Drawing.XBrushes.Gainsboro, o.X, o.Y, o.W, o.H)
                        Else
                            g.DrawString(o.Text, If(o.Bold, fb, fr), PdfSharp.Drawing.XBrushes.Black, o.X, o.Y, PdfSharp.Drawing.XStringFormats.TopLeft)
                        End If
                    Next
                End Using
            Next
            d.Save(path)
        End Sub

        ' Print preview: the laid-out pages drawn into page images shown in a window (Mono's
        ' PrintPreviewDialog needs an installed printer, which a machine without CUPS printers lacks).
        Friend Sub Preview(v As DevExpress.XtraGrid.Views.Grid.GridView, owner As Form)
            Dim size As Double, k = 96 / 72
            Dim pages = Layout(v, 842, 595, size)
            Dim t = Title(v)
            ' The window only shows page images, with no print or export commands, whereas the
            ' DevExpress ribbon preview offers printing and exporting.
            Dim f As New Form With {.Text = If(t <> "", t, "Vista Previa"), .Width = 1000, .Height = 700, .StartPosition = FormStartPosition.CenterScreen}
            Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
            Using fr As New Font("DejaVu Sans", CSng(size), GraphicsUnit.Point), fb As New Font("DejaVu Sans", CSng(size), FontStyle.Bold, GraphicsUnit.Point)
                For Each ops In pages
                    Dim bmp As New Bitmap(1123, 794)
                    Using g = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        For Each o In ops
                            If o.Text Is Nothing Then
                                g.FillRectangle(Brushes.Gainsboro, CSng(o.X * k), CSng(o.Y * k), CSng(o.W * k), CSng(o.H * k))
                            Else
                                g.DrawString(o.Text, If(o.Bold, fb, fr), Brushes.Black, CSng(o.X * k), CSng(o.Y * k))
                            End If
                        Next
                    End Using
                    pnl.Controls.Add(New PictureBox With {.Image = bmp, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
                Next
            End Using
            f.Controls.Add(pnl)
            f.Show(owner)
        End Sub

        ' Excel number format for a .NET standard numeric format such as "f2" or "n0".
        Private Function XlFormat(fs As String) As String
            Dim m = System.Text.RegularExpressions.Regex.Match(fs, "^([fFnN])(\d*)$")
            If Not m.Success Then Return fs
            Dim dec = If(m.Groups(2).Value = "", 2, CInt(m.Groups(2).Value))
            Return If(m.Groups(1).Value.ToLower() = "n", "#,##0", "0") & If(dec > 0, "." & New String("0"c, dec), "")
        End Function

        Friend Sub ToXlsx(v As DevExpress.XtraGrid.Views.Grid.GridView, path As String)
            If IO.File.Exists(path) Then IO.File.Delete(path)
            Using p As New OfficeOpenXml.ExcelPackage(New IO.FileInfo(path))
                Dim ws = p.Workbook.Worksheets.Add("Hoja1")
                Dim n = v.Shown.Count, r = 1
                Dim wid = v.Shown.Select(Function(c) c.HeaderText.Length).ToArray()
                For k = 0 To n - 1
                    ws.Cells(1, k + 1).Value = v.Shown(k).HeaderText
                    ws.Cells(1, k + 1).Style.Font.Bold = True
                Next
                For Each ln In v.Lines
                    r += 1
                    If ln.Kind = 1 Then
                        ws.Cells(r, 1).Value = ln.Text
                        ws.Cells(r, 1).Style.Font.Bold = True
                        ws.Cells(r, 1).Style.Indent = ln.Level
                        Continue For
                    End If
                    For k = 0 To n - 1
                        Dim c = v.Shown(k), cell = ws.Cells(r, k + 1)
                        wid(k) = Math.Max(wid(k), ln.Texts(k).Length)
                        If ln.Kind = 2 Then
                            cell.Value = If(ln.Texts(k) = "", Nothing, ln.Texts(k)) : cell.Style.Font.Bold = True
                            Continue For
                        End If
                        Dim x = ln.Values(k)
                        If x Is Nothing OrElse IsDBNull(x) Then Continue For
                        If TypeOf x Is String OrElse Not IsNumeric(x) Then
                            cell.Value = ln.Texts(k)
                        Else
                            cell.Value = CDbl(CDec(x))
                            If Not String.IsNullOrEmpty(c.DisplayFormat.FormatString) Then cell.Style.Numberformat.Format = XlFormat(c.DisplayFormat.FormatString)
                        End If
                        If c.AppearanceCell.Options.UseFont AndAlso c.AppearanceCell.Font IsNot Nothing AndAlso c.AppearanceCell.Font.Bold Then cell.Style.Font.Bold = True
                    Next
                Next
                For k = 0 To n - 1
                    ws.Column(k + 1).Width = Math.Min(60, wid(k) + 3)
                Next
                p.Save()
            End Using
        End Sub

    End Module

End Namespace
