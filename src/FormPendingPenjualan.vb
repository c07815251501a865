' Lists sales orders not marked paid and loads a chosen one back into the main form's sale screen.
' On load it sets up two list columns and fills them from Tb_Penjualan through the shared Conn,
' Cmd and Rd prepared by Konfig. It then calls into FormMenuUtama. Picking an order copies its
' header fields and item rows into FormMenuUtama's controls, then closes this form and has the
' main form recalculate its totals.
Imports System.Data.SQLite

Public Class FormPendingPenjualan

    Private Sub FormPendingPenjualan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BuatListPending()
        Me.UpdateListPending()
        ' Called on the main form's default instance, after the list has been filled.
        FormMenuUtama.KondisiAwalPenjualan()
    End Sub

    Sub BuatListPending()
        lvlistpending.Columns.Clear()
        lvlistpending.Columns.Add("No Order", 120, HorizontalAlignment.Center)
        lvlistpending.Columns.Add("Tanggal", 120, HorizontalAlignment.Center)
    End Sub

    Public Sub UpdateListPending()
        Call Konfig()
        ' Each item of an order is a separate Tb_Penjualan row with the header values repeated, so
        ' DISTINCT collapses them to one entry per order. An order whose rows carry different
        ' Tanggal values would still be listed more than once.
        Cmd = New SQLiteCommand("Select DISTINCT NoOrder, Tanggal from Tb_Penjualan WHERE Status NOT IN ('BAYAR')", Conn)
        Rd = Cmd.ExecuteReader
        lvlistpending.Items.Clear()
        Do While Rd.Read
            Dim lvi As New ListViewItem(Rd!NoOrder.ToString)
            lvi.SubItems.Add(Rd!Tanggal.ToString)
            lvlistpending.Items.Add(lvi)
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' This also fires when the selection is cleared. Then nothing is loaded, but the form still
    ''' closes and the main form still recalculates below.
    ''' </summary>
    Private Sub Lvlistpending_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistpending.SelectedIndexChanged
        If lvlistpending.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvlistpending.SelectedItems(0)
            Using cmd As New SQLiteCommand("Select * from Tb_Penjualan WHERE NoOrder = @noorder", Conn)
                cmd.Parameters.AddWithValue("@noorder", selectedItem.SubItems(0).Text)
                Using reader As SQLiteDataReader = cmd.ExecuteReader()
                    ' Only the first row is read for the header fields, because Customer, Tunai
                    ' and Kembalian repeat on every item row of the order.
                    If reader.Read() Then
                        FormMenuUtama.txtnoorder.Text = reader!NoOrder.ToString()
                        FormMenuUtama.DateTimePenjualan.Value = Convert.ToDateTime(reader!Tanggal)
                        FormMenuUtama.cmbcustomerpenjualan.Text = reader!Customer.ToString()
                        FormMenuUtama.txttunaipenjualan.Text = reader!Tunai.ToString()
                        FormMenuUtama.txtkembalianpenjualan.Text = reader!Kembalian.ToString()
                        FormMenuUtama.tabelpenjualan.Rows.Clear()
                        ' A second reader on the same order, opened while the first is still open
                        ' on Conn, adds one grid row per item. Values are passed in the grid's
                        ' column order.
                        Using cmd2 As New SQLiteCommand("SELECT * FROM Tb_Penjualan WHERE NoOrder = @noorder", Conn)
                            cmd2.Parameters.AddWithValue("@noorder", reader!NoOrder)
                            Using reader2 As SQLiteDataReader = cmd2.ExecuteReader()
                                While reader2.Read()
                                    FormMenuUtama.tabelpenjualan.Rows.Add(
                                        reader2!KodeItem.ToString(),
                                        reader2!NamaItem.ToString(),
                                        reader2!Supplier.ToString(),
                                        reader2!Jenis.ToString(),
                                        reader2!Harga.ToString(),
                                        reader2!Jumlah.ToString(),
                                        reader2!Satuan.ToString(),
                                        reader2!Diskon.ToString(),
                                        reader2!SubTotal.ToString()
                                    )
                                End While
                            End Using
                        End Using
                        ' Leaves only Jumlah and Diskon editable, so the quantity and discount of
                        ' a recalled order can still be changed.
                        For Each column As DataGridViewColumn In FormMenuUtama.tabelpenjualan.Columns
                            If column.Name <> "Jumlah" AndAlso column.Name <> "Diskon" Then
                                column.ReadOnly = True
                            End If
                        Next
                    Else
                        ' Reached when the selected order no longer has rows in Tb_Penjualan, for
                        ' example if they were deleted after the list was filled.
                        MessageBox.Show("Data belum di pilih!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Using
            End Using
            ' Closes the shared reader if it is still open.
            Rd.Close()
        End If
        Me.Close()
        ' Runs after the grid is filled, so the totals come from the loaded items. The pending
        ' button is then disabled while the recalled order is on screen.
        FormMenuUtama.RumusSubTotalPenjualan()
        FormMenuUtama.RumusCariItemPenjualan()
        FormMenuUtama.cmdpendingpenjualan.Enabled = False
        FormMenuUtama.cmdbayarpenjualan.Text = "Bayar "
    End Sub
End Class
