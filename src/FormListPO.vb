' Lists purchase orders that are still open and loads the chosen one into the main menu form's PO
' section. On load it builds the list's columns, then fills the list from Tb_PurchaseOrder through
' the shared Conn, Cmd and Rd, leaving out orders whose status is CANCEL or PAID. When a row is
' selected, it reads that order's header fields, item lines and down payment into FormMenuUtama.
' It then closes itself and switches the main form's PO buttons into cancel and edit mode.
Imports System.Data.SQLite

Public Class FormListPO

    Private Sub FormListPO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The columns are created before rows are added, so each row's two subitems line up under
        ' Supplier and Jatuh Tempo.
        BuatListPO()
        UpdateListPO()
        FormMenuUtama.KondisiAwalPO()
    End Sub

    Sub BuatListPO()
        lvlistpo.Columns.Clear()
        lvlistpo.Columns.Add("No PO", 100, HorizontalAlignment.Center)
        lvlistpo.Columns.Add("Supplier", 150, HorizontalAlignment.Left)
        lvlistpo.Columns.Add("Jatuh Tempo", 100, HorizontalAlignment.Left)
    End Sub

    Sub UpdateListPO()
        Call Konfig()
        ' The table keeps one row per item line, so DISTINCT lists an order with three lines only
        ' once.
        Cmd = New SQLiteCommand("Select DISTINCT NoPO, Supplier, JatuhTempo from Tb_PurchaseOrder WHERE Status NOT IN ('CANCEL', 'PAID')", Conn)
        Rd = Cmd.ExecuteReader
        lvlistpo.Items.Clear()

        Do While Rd.Read
            Dim listproduk = New ListViewItem(Rd!NoPO.ToString)
            listproduk.SubItems.Add(Rd!Supplier.ToString)
            listproduk.SubItems.Add(Rd!JatuhTempo.ToString)
            lvlistpo.Items.Add(listproduk)
        Loop
        Rd.Close()
        Cmd.Dispose()
    End Sub

    Private Sub Lvlistpo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistpo.SelectedIndexChanged

        ' This event also fires when the selection is cleared. In that case loading is skipped,
        ' but the form still closes and the main form's buttons are still switched below.
        If lvlistpo.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvlistpo.SelectedItems(0)

            Using com As New SQLiteCommand("Select * from Tb_PurchaseOrder WHERE NoPO = @NoPO", Conn)
                ' Subitem 0 holds NoPO, taken from the first list column.
                com.Parameters.AddWithValue("@NoPO", selectedItem.SubItems(0).Text)

                Using reader As SQLiteDataReader = com.ExecuteReader()
                    ' Every line of an order repeats the header fields, so the first row is enough
                    ' to fill them.
                    If reader.Read() Then
                        FormMenuUtama.lblnopo.Text = reader!NoPO.ToString
                        FormMenuUtama.DateTimeKirimPO.Value = Convert.ToDateTime(reader.Item("Tanggal"))
                        FormMenuUtama.txtsupplierpo.Text = reader!Supplier.ToString
                        FormMenuUtama.lblalamatpo.Text = reader!Alamat.ToString
                        FormMenuUtama.lblnohppo.Text = reader!NoHP.ToString
                        FormMenuUtama.txtketeranganpo.Text = reader!Keterangan.ToString
                        FormMenuUtama.DateTimeJatuhTempoPO.Value = Convert.ToDateTime(reader.Item("JatuhTempo"))
                        FormMenuUtama.cmbstatuspo.Text = reader!Status.ToString
                        FormMenuUtama.cmbsupplierpo.Text = reader!Supplier.ToString

                        FormMenuUtama.tabelitempo.Rows.Clear()
                        ' A second reader reads every row of the same order again, including the
                        ' first one, so that each line becomes a row in the grid.
                        Using com2 As New SQLiteCommand("SELECT * FROM Tb_PurchaseOrder WHERE NoPO = @NoPO", Conn)
                            com2.Parameters.AddWithValue("@NoPO", reader.Item("NoPO"))
                            Using rd2 As SQLiteDataReader = com2.ExecuteReader()
                                While rd2.Read
                                    FormMenuUtama.tabelitempo.Rows.Add(rd2!KodeItem.ToString(), rd2!NamaItem.ToString(), rd2!Supplier.ToString(), rd2!Jenis.ToString(), rd2!Harga.ToString(), rd2!Jumlah.ToString(), rd2!Satuan.ToString(), rd2!SubTotal.ToString())
                                End While
                            End Using
                        End Using
                        ' UangMuka is a per-line share; the order's down payment is share times lines.
                        FormMenuUtama.txtdppo.Text = reader!UangMuka * FormMenuUtama.tabelitempo.Rows.Count

                        ' Only Harga and Jumlah stay editable, so price and quantity can change
                        ' while the other columns are locked.
                        For Each col As DataGridViewColumn In FormMenuUtama.tabelitempo.Columns
                            If col.Name <> "Harga" AndAlso col.Name <> "Jumlah" Then
                                col.ReadOnly = True
                            End If
                        Next
                    Else
                        MessageBox.Show("Data belum di pilih!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Using
            End Using
            Rd.Close()
        End If
        Me.Close()
        FormMenuUtama.RumusSubTotalPO()
        FormMenuUtama.RumusCariItemPO()
        ' Once an order is loaded, the save button becomes the cancel action, and the supplier
        ' combo is locked to the order's supplier.
        FormMenuUtama.cmdsavepo.Text = "Batal PO"
        FormMenuUtama.cmdsavepo.Enabled = True
        FormMenuUtama.cmdeditpo.Enabled = True
        FormMenuUtama.cmbsupplierpo.Enabled = False
    End Sub
End Class
