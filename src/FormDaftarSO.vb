' Lists stock opname sessions that are still open and lets the user pick one to load into
' FormMenuUtama for editing. On load, the form defines the list columns, fills the list through
' the shared Conn, Cmd and Rd objects, then resets the main form's stock opname state. Selecting a
' session copies its header and every item row into the main form's grid and locks all columns
' except StokFisik. The form then closes itself and sets the main form's save button to "Edit".
Imports System.Data.SQLite

Public Class FormDaftarSO

    Private Sub FormDaftarSO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BuatListSO()
        UpdateListSO()
        FormMenuUtama.KondisiAwalStockOpname()
    End Sub

    Public Sub BuatListSO()
        lvlistso.Columns.Clear()
        lvlistso.Columns.Add("No SO", 120, HorizontalAlignment.Center)
        lvlistso.Columns.Add("Tanggal", 120, HorizontalAlignment.Center)
    End Sub

    Public Sub UpdateListSO()
        Koneksi.Konfig()
        ' DISTINCT pairs NoSO with Tanggal, so a session shows up once per distinct date among its
        ' qualifying rows. A session appears only if at least one row is not SINKRON and has a
        ' Selisih other than '0'.
        Cmd = New SQLiteCommand("Select DISTINCT NoSO, Tanggal from Tb_StockOpname WHERE Status NOT IN ('SINKRON') AND Selisih NOT IN ('0')", Conn)
        Rd = Cmd.ExecuteReader
        lvlistso.Items.Clear()
        Do While Rd.Read
            ' The first column holds NoSO, which the selection handler reads back as its query
            ' key.
            Dim rw As New ListViewItem((Rd!NoSO).ToString())
            rw.SubItems.Add((Rd!Tanggal).ToString())
            lvlistso.Items.Add(rw)
        Loop
        Rd.Close()
    End Sub

    Private Sub Lvlistso_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistso.SelectedIndexChanged
        If lvlistso.SelectedItems.Count > 0 Then
            Dim selectedItem = lvlistso.SelectedItems(0)

            ' This relies on Conn having been configured earlier by UpdateListSO.
            Using cmdPilih As New SQLiteCommand("Select * from Tb_StockOpname WHERE NoSO = @noso", Conn)
                cmdPilih.Parameters.AddWithValue("@noso", selectedItem.SubItems(0).Text)
                Using rdPilih = cmdPilih.ExecuteReader()
                    If rdPilih.Read() Then
                        FormMenuUtama.txtnoso.Text = rdPilih!NoSO.ToString()
                        FormMenuUtama.DateTimeInputSO.Value = Convert.ToDateTime(rdPilih!Tanggal)
                        FormMenuUtama.txtpetugasso.Text = rdPilih!Petugas.ToString()

                        FormMenuUtama.tabelinputso.Rows.Clear()
                        ' This query has none of the list's filters, so SINKRON and zero-Selisih
                        ' rows of the session are loaded too.
                        Using cmdDistinct As New SQLiteCommand("SELECT * FROM Tb_StockOpname WHERE NoSO = @noso", Conn)
                            cmdDistinct.Parameters.AddWithValue("@noso", rdPilih!NoSO)
                            Using rdDistinct As SQLiteDataReader = cmdDistinct.ExecuteReader()
                                While rdDistinct.Read()
                                    FormMenuUtama.tabelinputso.Rows.Add(rdDistinct!KodeItem.ToString, rdDistinct!NamaItem.ToString, rdDistinct!Supplier.ToString, rdDistinct!Jenis.ToString, rdDistinct!StokItem.ToString, rdDistinct!StokFisik.ToString, rdDistinct!Selisih.ToString, rdDistinct!HargaPokok.ToString, rdDistinct!TotalSelisih.ToString)
                                End While
                            End Using
                        End Using
                        ' Only StokFisik stays editable, so the user changes physical counts and
                        ' nothing else.
                        For Each kol As DataGridViewColumn In FormMenuUtama.tabelinputso.Columns
                            If kol.Name <> "StokFisik" Then
                                kol.ReadOnly = True
                            End If
                        Next
                    Else
                        MessageBox.Show("Data belum di pilih!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Using
            End Using
            ' Closes the shared reader again; UpdateListSO has already closed it.
            Rd.Close()
        End If
        ' This runs even when SelectedItems is empty.
        Me.Close()
        FormMenuUtama.cmdsimpaninputso.Text = "Edit"
        FormMenuUtama.lvlistiteminputso.Enabled = False
    End Sub
End Class
