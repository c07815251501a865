Imports System.Data.SQLite

''' <summary>
''' DataLaporan must expose exactly these ten tables in this order, so adding, removing or
''' reordering a table breaks the first assert.
''' </summary>
Public Class DataLaporanTest
    <Fact>
    Public Sub IsiTabelMemberiBarisBertipe()
        Jalankan(
            Sub()
                ' Only the listed columns are filled. Rak and the other unnamed columns stay NULL,
                ' which the last asserts rely on.
                Perintah("INSERT INTO Tb_ListItem (KodeItem, Barcode, NamaItem, StokItem, Satuan, HargaPokok, HargaJual) VALUES ('BRG001', '8991234567890', 'Sabun', 12, 'PCS', 3000, 4500)")
                Perintah("INSERT INTO Tb_StockOpname (NoSO, Tanggal, KodeItem, NamaItem, StokItem, StokFisik, Selisih, HargaPokok, TotalSelisih, Petugas) VALUES ('SO001', '2024/01/05', 'BRG001', 'Sabun', 12, 10, -2, 3000, -6000, 'admin')")
                Dim ds As New DataLaporan()
                Assert.Equal({"Tb_MutasiItem", "Tb_ListItem", "Tb_Pembelian", "Tb_Penjualan", "Tb_PurchaseOrder", "Tb_Profil", "Tb_Supplier", "Tb_StockOpname", "Tb_Customer", "Tb_ReturKonsinyasi"},
                             ds.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName))

                ' Konfig is called before the adapters use Conn, and TutupKonfig only after both
                ' fills have finished.
                Konfig()
                Using da As New SQLiteDataAdapter("SELECT * FROM Tb_ListItem", Conn)
                    da.Fill(ds.Tables("Tb_ListItem"))
                End Using
                Using da As New SQLiteDataAdapter("SELECT * FROM Tb_StockOpname", Conn)
                    da.Fill(ds.Tables("Tb_StockOpname"))
                End Using
                TutupKonfig()

                Dim item = Assert.IsType(Of DataLaporan.Tb_ListItemRow)(Assert.Single(ds.Tables("Tb_ListItem").Rows))
                Assert.Equal("BRG001", item.KodeItem)
                Assert.Equal("Sabun", item.NamaItem)
                ' StokItem comes back as the string "12", while StokFisik and Selisih are Short.
                ' These asserts pin the type of each typed column, not only its value.
                Assert.Equal("12", item.StokItem)
                Assert.Equal(4500, item.HargaJual)
                Dim so = Assert.IsType(Of DataLaporan.Tb_StockOpnameRow)(Assert.Single(ds.Tables("Tb_StockOpname").Rows))
                Assert.Equal("SO001", so.NoSO)
                Assert.Equal(CShort(10), so.StokFisik)
                Assert.Equal(CShort(-2), so.Selisih)
                Assert.Equal(-6000, so.TotalSelisih)

                ' Rak was left NULL
                Assert.True(item.IsRakNull())
                ' Reading a NULL column through its typed property throws instead of giving a
                ' default, so IsRakNull has to be checked first.
                Dim ex = Assert.Throws(Of StrongTypingException)(Function() item.Rak)
                Assert.Equal("The value for column 'Rak' in table 'Tb_ListItem' is DBNull.", ex.Message)
            End Sub)
    End Sub
End Class
