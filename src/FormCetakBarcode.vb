' Lets the user pick or type a 12- or 13-digit code, renders it as an EAN-13 image in a label, and
' prints a full sheet of copies of it. The item list comes from Tb_ListItem through the shared
' Cmd, Rd and Conn, skipping items whose StatusItem is 'Tidak dijual', and is filtered by name as
' the search box changes. Selecting a row copies its barcode into the input box, whose TextChanged
' handler redraws the image. Preview and print both draw that label image through
' PrintPageHandler, so an image must exist first.
Imports System.Data.SQLite
Imports System.Drawing.Printing
Imports ZXing

Public Class FormCetakBarcode
    ''' <summary>
    ''' Grid layout in page units. Five columns end at 50 + 4*152 + 122 = 780 and twelve rows end at
    ''' 40 + 11*95 + 65 = 1150.
    ''' </summary>
    Private Const BarcodeWidth As Integer = 122
    Private Const BarcodeHeight As Integer = 65
    Private Const BarcodesPerRow As Integer = 5
    Private Const RowsPerPage As Integer = 12
    Private Const BarcodeSpacingX As Integer = 30
    Private Const BarcodeSpacingY As Integer = 30
    Private Const LeftMargin As Integer = 50
    Private Const TopMargin As Integer = 40

    ''' <summary>
    ''' Clearing txtcari fires its TextChanged handler, so the list is loaded once by that search
    ''' and then reloaded by UpdateListItem.
    ''' </summary>
    Sub KondisiAwal()
        txtbarcode.Focus()
        txtbarcode.Text = ""
        txtcari.Text = ""
        lblbarcode.Text = ""
        BuatListItem()
        UpdateListItem()
    End Sub

    Private Sub FormCetakBarcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call KondisiAwal()
    End Sub
    Sub BuatListItem()
        lvlistitem.Columns.Clear()
        lvlistitem.Columns.Add("Barcode", 100, HorizontalAlignment.Left)
        lvlistitem.Columns.Add("Nama Item", 150, HorizontalAlignment.Left)
    End Sub
    
    Sub UpdateListItem()
        Call Konfig()
        ' The reader is closed at the end so the shared Rd and Cmd can be reused by the search
        ' handler.
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where StatusItem NOT IN ('Tidak dijual')", Conn)
        Rd = Cmd.ExecuteReader
        lvlistitem.Items.Clear()
        Do While Rd.Read
            With lvlistitem
                Dim lvi As New ListViewItem(Rd!Barcode.ToString)
                lvi.SubItems.Add(Rd!NamaItem.ToString)
                .Items.Add(lvi)
            End With
        Loop
        Rd.Close()
    End Sub
    Private Sub Txtcari_TextChanged(sender As Object, e As EventArgs) Handles txtcari.TextChanged
        Call Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari AND StatusItem NOT IN ('Tidak dijual')", Conn)
        ' Wildcards on both sides match the text anywhere in the name. An empty search gives "%%",
        ' which matches every non-null name.
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcari.Text & "%")
        Rd = Cmd.ExecuteReader
        lvlistitem.Items.Clear()
        Do While Rd.Read
            With lvlistitem
                Dim lvi As New ListViewItem(Rd!Barcode.ToString)
                lvi.SubItems.Add(Rd!NamaItem.ToString)
                .Items.Add(lvi)
            End With
        Loop
        Rd.Close()
    End Sub

    Private Sub Lvlistitem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistitem.SelectedIndexChanged
        If lvlistitem.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvlistitem.SelectedItems(0)

            ' Setting the text fires Txtbarcode_TextChanged, which builds the barcode image.
            txtbarcode.Text = selectedItem.SubItems(0).Text
        End If
    End Sub
    ''' <summary>
    ''' Checks only the length and that every character is a digit. The check digit is left to the
    ''' ZXing writer, which computes it for 12 digits and rejects a wrong one for 13 digits by
    ''' throwing.
    ''' </summary>
    Private Function IsEAN13Valid(data As String) As Boolean
        If data.Length <> 12 AndAlso data.Length <> 13 Then
            Return False
        End If
        For Each ch As Char In data
            If Not Char.IsDigit(ch) Then
                Return False
            End If
        Next
        Return True
    End Function
    Private Sub Txtbarcode_TextChanged(sender As Object, e As EventArgs) Handles txtbarcode.TextChanged
        Try
            Dim inputText As String = txtbarcode.Text
            If IsEAN13Valid(inputText) Then
                Dim writer As New BarcodeWriter()
                writer.Format = BarcodeFormat.EAN_13
                writer.Options = New Common.EncodingOptions With {.Width = 200, .Height = 75}
                Dim result = writer.Write(inputText)
                lblbarcode.Image = result
                lblbarcode.TextAlign = ContentAlignment.BottomCenter
                lblbarcode.Font = New Font("Arial", 12)
                lblbarcode.ForeColor = Color.Black
                ' The label is sized to the generated image plus 5 pixels of height.
                lblbarcode.Size = New Size(result.Width, result.Height + 5)
            Else
                ' The message appears only once the input has 12 or more characters, so typing a
                ' partial code stays silent. For example, 11 digits just clears the image, while
                ' 12 characters with a letter or 14 digits shows the error.
                If inputText.Length >= 12 Then
                    MessageBox.Show("Format barcode tidak valid. Harap masukkan 12 digit.", "Format Salah", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                lblbarcode.Image = Nothing
                lblbarcode.Text = ""
            End If
        Catch ex As Exception
            lblbarcode.Image = Nothing
            MessageBox.Show("Digit ke 13 yang anda masukkan salah", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Cmdpreview_Click(sender As Object, e As EventArgs) Handles cmdpreview.Click
        ' The image is the only source for the printed sheet, so preview is refused without one.
        If lblbarcode.Image IsNot Nothing Then
            Using pd As New System.Drawing.Printing.PrintDocument()
                AddHandler pd.PrintPage, AddressOf PrintPageHandler
                Using previewDialog As New PrintPreviewDialog With {.Document = pd, .ShowIcon = False}
                    previewDialog.StartPosition = FormStartPosition.CenterScreen
                    previewDialog.ShowDialog()
                End Using
            End Using
        Else
            MessageBox.Show("Input barcode terlebih dahulu sebelum menampilkan pratinjau.", "Peringatan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub PrintPageHandler(sender As Object, e As PrintPageEventArgs)
        ' Each cell steps by 152 across and 95 down. For example, row 2, column 3 is drawn at x =
        ' 50 + 3*152 = 506 and y = 40 + 2*95 = 230.
        Dim horizontalSpacing As Integer = BarcodeWidth + BarcodeSpacingX
        Dim verticalSpacing As Integer = BarcodeHeight + BarcodeSpacingY
        For row As Integer = 0 To RowsPerPage - 1
            For col As Integer = 0 To BarcodesPerRow - 1
                Dim xPosition As Integer = LeftMargin + col * horizontalSpacing
                Dim yPosition As Integer = TopMargin + row * verticalSpacing
                e.Graphics.DrawImage(lblbarcode.Image, xPosition, yPosition, BarcodeWidth, BarcodeHeight)
            Next
        Next
        ' All 60 copies fit on one page, so printing stops after it.
        e.HasMorePages = False
    End Sub

    Private Sub Cmdprintbarcode_Click(sender As Object, e As EventArgs) Handles cmdprintbarcode.Click
        If lblbarcode.Image IsNot Nothing Then
            Using pd As New System.Drawing.Printing.PrintDocument()
                AddHandler pd.PrintPage, AddressOf PrintPageHandler
                Using printDialog As New System.Windows.Forms.PrintDialog With {.Document = pd}
                    ' The dialog edits pd's printer settings, so Print uses the printer chosen
                    ' there, and nothing prints unless OK is pressed.
                    If printDialog.ShowDialog() = DialogResult.OK Then
                        pd.Print()
                    End If
                End Using
            End Using
        Else
            MessageBox.Show("Input barcode terlebih dahulu sebelum mencetak.", "Peringatan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub


End Class
