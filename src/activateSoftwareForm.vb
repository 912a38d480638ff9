''' <summary>
''' Shows the software purchase screen: on load it either opens activationForm and closes itself, or
''' fills a six-row plan grid, builds a QR image from a plan URL carrying the stored system ID and
''' contact settings, and sets up the instruction labels. LayoutQrInstructions stacks labels, grid,
''' QR image and payment panels top to bottom, running once from ConfigureQrInstructions and again
''' on every Panel1 resize. A click in the button column opens a payment URL for that row's plan,
''' and the price column is painted with the discount from planDiscounts. Plan ids are matched to
''' grid rows by position, so the row order in the load handler and the plans arrays in both grid
''' handlers must stay aligned.
''' </summary>
Public Class activateSoftwareForm
    Dim appName As String = My.Resources.application_name
    ''' <summary>
    ''' Re-entry guard for LayoutQrInstructions, because moving controls and setting
    ''' AutoScrollPosition inside it can raise Panel1.Resize again.
    ''' </summary>
    Private qrInstructionsLayout As Boolean
    ''' <summary>
    ''' Created on the first ConfigureQrInstructions call and reused after that.
    ''' </summary>
    Private directPaymentInstructions As Label
    ''' <summary>
    ''' Percent off per plan id. The paint handler clamps each value to 0–100, and a value of 0
    ''' draws the plain price with no strikeout.
    ''' </summary>
    Private ReadOnly planDiscounts As New Dictionary(Of String, Integer) From {
        {"month_1", 0},
        {"month_2", 30},
        {"month_3", 30},
        {"month_6", 30},
        {"month_12", 30},
        {"month_24", 30}
    }
    Private Sub activateSoftware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the resource name equals this fixed string, the form opens activationForm and
        ' closes itself without filling the grid or building the QR image.
        If My.Resources.application_name = "Job Seeker Adda" Then
            UtilityMethods.openForm(activationForm)
            Me.Close()
        Else
            Me.Text = appName
            applicationName.Text = appName
            websiteLinkLabel.Text = "www.softwarevendor.example"

            ' Column values are serial, price, duration text and button text. The price must be an
            ' integer string or the paint handler leaves the cell to default drawing.
            DataGridView1.Rows.Add(New Object() {1, 199, "1 Month", "Buy Now"})
            DataGridView1.Rows.Add(New Object() {2, 299, "2 Month", "Buy Now"})
            DataGridView1.Rows.Add(New Object() {3, 399, "3 Month", "Buy Now"})
            DataGridView1.Rows.Add(New Object() {4, 499, "6 Month", "Buy Now"})
            DataGridView1.Rows.Add(New Object() {5, 599, "12 Month", "Buy Now"})
            DataGridView1.Rows.Add(New Object() {6, 799, "24 Month", "Buy Now"})

            ' Rewrites the first column as row position plus one, so the serial always matches the
            ' row index that the click and paint handlers use.
            For row As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(row).Height = 36
                DataGridView1.Rows(row).Cells(0).Value = row + 1
            Next

            ' The system ID is two settings joined by a hyphen, the same form the click handler
            ' puts in the payment URL.
            Dim qrUrl = QrCodeHelper.BuildActivationUrl("https://softwarevendor.example/plans", My.Settings.systemId & "-" & My.Settings.userIdFromDateTime, My.Settings.fullName, My.Settings.mobileNo, My.Settings.email)
            PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
            PictureBox1.Image = QrCodeHelper.GenerateQrCode(qrUrl)
            ConfigureQrInstructions()
        End If
    End Sub

    Private Sub ConfigureQrInstructions()
        Label1.Text = "Software activate karne ka tarika"
        Label2.Text = "1. Computer se payment karne ke liye neeche apna plan choose karke Buy Now par click karein. Mobile se payment ke liye QR code ka use karein."
        Label8.Text = "2. Is QR code ko apne mobile ke Camera ya Google Lens se scan karein. Dikhne wale link par tap karein, phir apna plan choose karke payment complete karein."
        Label4.Text = "3. Payment ke baad mili key ko main screen ke Activate Software button par click karke diye gaye boxes me daalein, phir Activate par click karein."

        Label7.Text = "Doosre payment QR codes:"
        Label5.Text = "WhatsApp us: 9000000001 ya 9000000002."

        ' Keeps a repeated call from adding a second copy of the label to Panel1.
        If directPaymentInstructions Is Nothing Then
            directPaymentInstructions = New Label()
            directPaymentInstructions.Name = "directPaymentInstructions"
            directPaymentInstructions.ForeColor = Label5.ForeColor
            Panel1.Controls.Add(directPaymentInstructions)
        End If

        directPaymentInstructions.Text = "4. Upar diye gaye payment QR codes me se kisi ek par direct payment karein. Payment ka screenshot aur first page par dikh rahi apni System ID neeche diye WhatsApp number par bhej dein."

        ' Label1 keeps its designer font as the heading, and every other label takes the panel
        ' font.
        Dim layoutLabels As Label() = {Label1, Label2, Label8, Label4, Label7, directPaymentInstructions, Label5}
        For Each instructionLabel As Label In layoutLabels
            instructionLabel.AutoSize = True
            instructionLabel.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            If instructionLabel IsNot Label1 Then
                instructionLabel.Font = Panel1.Font
            End If
        Next

        ' Re-runs the layout on resize so wrap widths follow the panel width.
        AddHandler Panel1.Resize, AddressOf QrInstructions_Resize
        LayoutQrInstructions()
    End Sub

    Private Sub QrInstructions_Resize(sender As Object, e As EventArgs)
        LayoutQrInstructions()
    End Sub

    Private Sub LayoutQrInstructions()
        ' Skips the layout if it is already running or the form is being torn down.
        If qrInstructionsLayout OrElse Me.Disposing OrElse Me.IsDisposed Then Exit Sub

        qrInstructionsLayout = True
        ' The getter returns negative offsets, which is why the Finally block negates them when
        ' restoring.
        Dim previousScrollPosition As Point = Panel1.AutoScrollPosition

        Panel1.SuspendLayout()
        Try
            ' Scrolls to the origin so the Top values set below are content coordinates, not
            ' shifted by the current scroll offset.
            Panel1.AutoScrollPosition = Point.Empty

            Dim contentLeft As Integer = Math.Max(12, DataGridView1.Left)
            ' Text is as wide as the grid but never past the panel's right edge minus 24, and at
            ' least 1. For example, with grid left 20, grid width 600 and panel width 500, this
            ' gives min(600, 456) = 456.
            Dim textWidth As Integer = Math.Max(1, Math.Min(DataGridView1.Width, Panel1.ClientSize.Width - contentLeft - 24))
            Dim layoutLabels As Label() = {Label1, Label2, Label8, Label4, Label7, directPaymentInstructions, Label5}

            For Each instructionLabel As Label In layoutLabels
                ' A height of 0 leaves height unlimited, so with AutoSize each label wraps at
                ' textWidth and grows downward, making Bottom reflect the wrapped height.
                instructionLabel.MaximumSize = New Size(textWidth, 0)
                instructionLabel.Left = contentLeft
            Next

            ' Each Top is derived from the Bottom of the control above it, so these assignments
            ' must run in this order.
            Label1.Top = 16
            Label2.Top = Label1.Bottom + 12
            DataGridView1.Top = Label2.Bottom + 12
            Label8.Top = DataGridView1.Bottom + 18
            PictureBox1.Top = Label8.Bottom + 12
            ' Centres the image under the grid with integer division. A 600 px grid and a 200 px
            ' image give an offset of 200.
            PictureBox1.Left = DataGridView1.Left + (DataGridView1.Width - PictureBox1.Width) \ 2
            Label4.Top = PictureBox1.Bottom + 16
            Label7.Top = Label4.Bottom + 24

            ' The three payment QR panels share one row, and the text below them starts under the
            ' tallest of the three.
            Dim qrTop As Integer = Label7.Bottom + 12
            Panel2.Top = qrTop
            Panel3.Top = qrTop
            Panel4.Top = qrTop
            directPaymentInstructions.Top = qrTop + Math.Max(Panel2.Height, Math.Max(Panel3.Height, Panel4.Height)) + 16
            Label5.Top = directPaymentInstructions.Bottom + 12

            ' Scroll height is the last label's bottom plus a 24 px margin. A width of 0 asks for
            ' no horizontal scroll range.
            Panel1.AutoScrollMinSize = New Size(0, Label5.Bottom + 24)
        Finally
            Panel1.ResumeLayout()
            Panel1.AutoScrollPosition = New Point(-previousScrollPosition.X, -previousScrollPosition.Y)
            ' Clearing the flag in Finally means a throw during layout does not block every later
            ' resize.
            qrInstructionsLayout = False
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Column 3 holds the buttons, and row index -1 is the header.
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 AndAlso e.RowIndex < DataGridView1.Rows.Count Then
            Dim plans As String() = {"month_1", "month_2", "month_3", "month_6", "month_12", "month_24"}
            If e.RowIndex < plans.Length Then
                ' Each value is escaped, and If(x, String.Empty) turns a Nothing setting into an
                ' empty parameter.
                Dim saleUrl As String = "https://softwarevendor.example/payment" &
                                        "?systemId=" & Uri.EscapeDataString(My.Settings.systemId & "-" & My.Settings.userIdFromDateTime) &
                                        "&planId=" & Uri.EscapeDataString(plans(e.RowIndex)) &
                                        "&name=" & Uri.EscapeDataString(If(My.Settings.fullName, String.Empty)) &
                                        "&email=" & Uri.EscapeDataString(If(My.Settings.email, String.Empty)) &
                                        "&mobile=" & Uri.EscapeDataString(If(My.Settings.mobileNo, String.Empty))

                ' Tries Chrome, then Firefox, then whatever the shell opens the URL with, and says so if
                ' none opens.
                Try
                    Process.Start("chrome.exe", saleUrl)
                Catch ex As Exception
                    Try
                        Process.Start("firefox.exe", saleUrl)
                    Catch ex2 As Exception
                        Try
                            Process.Start(saleUrl)
                        Catch ex3 As Exception
                            MessageBox.Show("Unable to open payment page: " & ex3.Message)
                        End Try
                    End Try
                End Try
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' Only data rows of the price column are custom-drawn, and every other cell falls through
        ' to default painting.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> DataGridView1.Columns("price").Index Then Exit Sub

        Dim originalPrice As Integer
        ' A non-numeric value exits with Handled still false, so the grid paints it normally.
        If Not Integer.TryParse(Convert.ToString(e.Value), originalPrice) Then Exit Sub

        ' Paints the background and selection but not the content, so the text drawn below
        ' replaces the default value.
        e.PaintBackground(e.ClipBounds, True)

        Dim plans As String() = {"month_1", "month_2", "month_3", "month_6", "month_12", "month_24"}
        Dim discountPercent As Integer = 0
        If e.RowIndex < plans.Length AndAlso planDiscounts.ContainsKey(plans(e.RowIndex)) Then
            discountPercent = Math.Max(0, Math.Min(100, planDiscounts(plans(e.RowIndex))))
        End If

        If discountPercent = 0 Then
            TextRenderer.DrawText(e.Graphics, "₹" & originalPrice.ToString(), e.CellStyle.Font, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            e.Handled = True
            Exit Sub
        End If

        ' Rounds half away from zero. At 30%, 299 becomes 209.3 → 209, and 15 becomes 10.5 → 11.
        Dim finalPrice As Integer = CInt(Math.Round(originalPrice * (100 - discountPercent) / 100.0, MidpointRounding.AwayFromZero))
        Using strikeoutFont As New Font(e.CellStyle.Font, FontStyle.Strikeout)
            Dim originalText As String = "₹" & originalPrice.ToString()
            Dim finalText As String = "₹" & finalPrice.ToString()
            Dim offerText As String = "FLAT " & discountPercent.ToString() & "% OFF"
            Dim flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.NoPadding

            Dim originalSize As Size = TextRenderer.MeasureText(e.Graphics, originalText, strikeoutFont, Size.Empty, TextFormatFlags.NoPadding)
            Dim finalSize As Size = TextRenderer.MeasureText(e.Graphics, finalText, e.CellStyle.Font, Size.Empty, TextFormatFlags.NoPadding)
            ' The struck and final prices are centred as one unit, with a 24 px gap between them.
            Dim priceTotalWidth As Integer = originalSize.Width + 24 + finalSize.Width
            Dim priceLeft As Integer = e.CellBounds.Left + (e.CellBounds.Width - priceTotalWidth) \ 2

            TextRenderer.DrawText(e.Graphics, originalText, strikeoutFont, New Point(priceLeft, e.CellBounds.Top + 1), Color.Gray, TextFormatFlags.NoPadding)
            TextRenderer.DrawText(e.Graphics, finalText, e.CellStyle.Font, New Point(priceLeft + originalSize.Width + 24, e.CellBounds.Top + 1), Color.DarkGreen, TextFormatFlags.NoPadding)

            Using discountFont As New Font(e.CellStyle.Font.FontFamily, 9, FontStyle.Bold)
                ' The offer line sits in a 15 px strip starting 19 px down, which fits within the
                ' 36 px row height set on load.
                Dim offerBounds As New Rectangle(e.CellBounds.Left, e.CellBounds.Top + 19, e.CellBounds.Width, 15)
                TextRenderer.DrawText(e.Graphics, offerText, discountFont, offerBounds, Color.Firebrick, flags)
            End Using
        End Using

        ' Marks the cell as painted so the grid does not draw the value over the custom text.
        e.Handled = True
    End Sub
End Class
