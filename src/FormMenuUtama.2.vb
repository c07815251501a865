' Main menu form that switches between a locked state and feature panels, and fills the item list
' grid from Tb_ListItem through SQLite. Terkunci hides every panel and disables the toolbar.
' Choosing the data-item button or its tab runs KondisiAwalItem. That method loads the full list,
' then lets FilterBerdasarkanTipe narrow it by the checked radio button. The queries reuse the
' shared fields Da, Ds, Cmd, Rd and Conn, and Konfig is called before each query.
Imports System.Data.SQLite
Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form in its locked state: only Login is usable, all seven panels are hidden and all
    ''' seven toolbar buttons are disabled. Nothing in this class turns them back on.
    ''' </summary>
    Sub Terkunci()
        LoginToolStripMenuItem.Enabled = True
        LogoutToolStripMenuItem.Enabled = False
        PanelDataItem.Visible = False
        PanelPembelian.Visible = False
        PanelKonsinyasi.Visible = False
        PanelPenjualan.Visible = False
        PanelStockOpname.Visible = False
        PanelLaporan.Visible = False
        PanelPengaturan.Visible = False
        ToolStripDataItem.Enabled = False
        ToolStripPembelian.Enabled = False
        ToolStripKonsinyasi.Enabled = False
        ToolStripPenjualan.Enabled = False
        ToolStripStockOpname.Enabled = False
        ToolStripLaporan.Enabled = False
        ToolStripPengaturan.Enabled = False
        STLabel2.Text = ""
        STLabel4.Text = ""
        STLabel6.Text = ""
    End Sub
    Private Sub FormMenuUtama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Terkunci()
        ' In a custom format "/" is the culture's date separator, so on a culture that uses "-"
        ' the label shows hyphens.
        STLabel10.Text = Today.ToString("yyyy/MM/dd")
    End Sub

    'FILE
    Private Sub ExitToolsStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' The menu form closes before the login form is created and shown.
    ''' </summary>
    Private Sub LoginToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginToolStripMenuItem.Click
        Me.Close()
        Dim FormLogin As New FormLogin
        FormLogin.Show()
    End Sub
    Private Sub LogoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogoutToolStripMenuItem.Click
        Call Terkunci()
    End Sub

    ''' <summary>
    ''' TimeOfDay is a Date, and VB converts it implicitly to the label's text on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        STLabel8.Text = TimeOfDay
    End Sub
    'VIEW
    Private Sub ToolBarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Visibility copies the item's Checked value at click time, so it only toggles if the menu
        ' item flips its own Checked state.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub
    Private Sub StatusBarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatusBarToolStripMenuItem.Click
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub
    'HELP
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' Uses the VB default instance of FormAbout rather than creating a new form.
        FormAbout.Show()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so form closing events do not run.
    ''' </summary>
    Private Sub ToolStripExit_Click(sender As Object, e As EventArgs) Handles ToolStripExit.Click
        End
    End Sub

    'MENU DATA ITEM
    Private Sub ToolStripDataItem_Click(sender As Object, e As EventArgs) Handles ToolStripDataItem.Click
        ' Only the data item panel is left visible, and then the list is reset and reloaded.
        PanelDataItem.Visible = True
        PanelPembelian.Visible = False
        PanelKonsinyasi.Visible = False
        PanelPenjualan.Visible = False
        PanelStockOpname.Visible = False
        PanelLaporan.Visible = False
        PanelPengaturan.Visible = False
        KondisiAwalItem()
    End Sub
    Private Sub TabPageDaftarItem_Enter(sender As Object, e As EventArgs) Handles TabPageDaftarItem.Enter
        Call KondisiAwalItem()
    End Sub

    ''' <summary>
    ''' The order matters here. Inputs are cleared and "all" is selected, then the unfiltered list
    ''' loads, RumusJumlahItem runs, and the type filter is applied last, replacing the grid's
    ''' source. If rbsemua was unchecked, setting it also raises its CheckedChanged, so the filter
    ''' can run twice.
    ''' </summary>
    Sub KondisiAwalItem()
        txtkodeitem.Text = ""
        txttanggal.Text = ""
        txtidtransaksi.Text = ""
        txtcaridataitem.Text = ""
        rbbarang.Checked = False
        rbjasa.Checked = False
        rbsemua.Checked = True
        Call UpdateTabelListItem()
        Call RumusJumlahItem()
        Call FilterBerdasarkanTipe()
    End Sub
    Sub UpdateTabelListItem()
        Call Konfig()
        ' The column order in this SELECT is what the numeric widths below depend on: index 0 is
        ' KodeItem, index 2 is NamaItem, and so on up to 9 for Supplier.
        Da = New SQLite.SQLiteDataAdapter("Select KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, Supplier from Tb_ListItem", Conn)
        Ds = New DataSet
        Ds.Clear()
        Da.Fill(Ds, "Tb_ListItem")
        tabeldaftaritem.DataSource = (Ds.Tables("Tb_ListItem"))
        tabeldaftaritem.Columns("KodeItem").HeaderText = "Kode"
        tabeldaftaritem.Columns("Barcode").HeaderText = "Barcode"
        tabeldaftaritem.Columns("NamaItem").HeaderText = "Nama Item"
        tabeldaftaritem.Columns("StokItem").HeaderText = "Stok"
        tabeldaftaritem.Columns("Satuan").HeaderText = "Satuan"
        tabeldaftaritem.Columns("Rak").HeaderText = "Rak"
        tabeldaftaritem.Columns("Jenis").HeaderText = "Jenis"
        tabeldaftaritem.Columns("HargaPokok").HeaderText = "Harga Pokok"
        tabeldaftaritem.Columns("HargaJual").HeaderText = "Harga Jual"
        tabeldaftaritem.Columns("Supplier").HeaderText = "Supplier"
        tabeldaftaritem.Columns(0).Width = 100
        tabeldaftaritem.Columns(1).Width = 100
        tabeldaftaritem.Columns(2).Width = 180
        tabeldaftaritem.Columns(3).Width = 100
        tabeldaftaritem.Columns(4).Width = 100
        tabeldaftaritem.Columns(5).Width = 100
        tabeldaftaritem.Columns(6).Width = 180
        tabeldaftaritem.Columns(7).Width = 100
        tabeldaftaritem.Columns(8).Width = 100
        tabeldaftaritem.Columns(9).Width = 180
        ' Stock and unit values are centered, and the two price columns are right-aligned.
        tabeldaftaritem.Columns("StokItem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabeldaftaritem.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabeldaftaritem.Columns("HargaPokok").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabeldaftaritem.Columns("HargaJual").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    ''' <summary>
    ''' Switching radio buttons raises CheckedChanged on both the newly checked and the newly
    ''' unchecked button, so the filter may run twice per switch.
    ''' </summary>
    Private Sub Rbbarang_CheckedChanged(sender As Object, e As EventArgs) Handles rbbarang.CheckedChanged
        Call FilterBerdasarkanTipe()
    End Sub
    Private Sub Rbjasa_CheckedChanged(sender As Object, e As EventArgs) Handles rbjasa.CheckedChanged
        Call FilterBerdasarkanTipe()
    End Sub
    Private Sub Rbsemua_CheckedChanged(sender As Object, e As EventArgs) Handles rbsemua.CheckedChanged
        Call FilterBerdasarkanTipe()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the checked radio button. "All" drops rows whose StatusItem is 'Tidak
    ''' dijual'. "Barang" also drops TipeItem 'Jasa', and "Jasa" also drops TipeItem 'Barang'. Each
    ''' result replaces the grid source as the table "DataDitemukan", and the grid is made
    ''' read-only.
    ''' </summary>
    Sub FilterBerdasarkanTipe()
        If rbsemua.Checked = True Then
            Call Konfig()
            Cmd = New SQLiteCommand("Select * from Tb_ListItem", Conn)
            Rd = Cmd.ExecuteReader
            Rd.Read()
            ' The probe query only checks that Tb_ListItem has at least one row. If the table is
            ' empty, the grid keeps whatever source it had before.
            If Rd.HasRows Then
                Call Konfig()
                Da = New SQLite.SQLiteDataAdapter("Select KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, Supplier from Tb_ListItem where StatusItem NOT IN ('Tidak dijual')", Conn)
                Ds = New DataSet
                Da.Fill(Ds, "DataDitemukan")
                tabeldaftaritem.DataSource = (Ds.Tables("DataDitemukan"))
                tabeldaftaritem.ReadOnly = True
                Call RumusJumlahItem()
            End If

        ElseIf rbbarang.Checked = True Then
            Call Konfig()
            Cmd = New SQLiteCommand("Select * from Tb_ListItem", Conn)
            Rd = Cmd.ExecuteReader
            Rd.Read()
            If Rd.HasRows Then
                Call Konfig()
                ' A row typed 'Jasa' is excluded here. Any other TipeItem value, including one
                ' that is neither 'Barang' nor 'Jasa', still shows under "Barang".
                Da = New SQLite.SQLiteDataAdapter("Select KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, Supplier from Tb_ListItem where TipeItem NOT IN ('Jasa') AND StatusItem NOT IN ('Tidak dijual')", Conn)
                Ds = New DataSet
                Da.Fill(Ds, "DataDitemukan")
                tabeldaftaritem.DataSource = (Ds.Tables("DataDitemukan"))
                tabeldaftaritem.ReadOnly = True
                Call RumusJumlahItem()
            End If
        ElseIf rbjasa.Checked = True Then
            Call Konfig()
            Cmd = New SQLiteCommand("Select * from Tb_ListItem", Conn)
            Rd = Cmd.ExecuteReader
            Rd.Read()
            If Rd.HasRows Then
                Call Konfig()
                Da = New SQLite.SQLiteDataAdapter("Select KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, Supplier from Tb_ListItem where TipeItem NOT IN ('Barang') AND StatusItem NOT IN ('Tidak dijual')", Conn)
                Ds = New DataSet
                Da.Fill(Ds, "DataDitemukan")
                tabeldaftaritem.DataSource = (Ds.Tables("DataDitemukan"))
                tabeldaftaritem.ReadOnly = True
                Call RumusJumlahItem()
            End If
        End If
        ' The reader opened in whichever branch ran is closed here, after the grid has been
        ' refilled.
        Rd.Close()

    End Sub


End Class
