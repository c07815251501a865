' Backs up, restores and wipes the point-of-sale SQLite database from the main form's settings
' area. Backup attaches a target file to a connection on the live database and copies each user
' table into it as a new table. Restore attaches the file chosen in the picker handler and merges
' its rows, table by table, into the database named by the shared LokasiDB, then ends the program.
' Cleaning empties most business tables, keeps only the USR001 account, rehashes that account's
' password and also ends the program. The picker must fill txtfilerestore before restore runs;
' backup reads its target from txtfilebackup.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System
Imports System.Data.SQLite
Imports System.IO
Imports BCrypt.Net
Imports System.Windows.Forms
Imports POS.Koneksi
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Text
Imports Microsoft.Reporting.WinForms

Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs a destination path and a Yes answer. Any exception from the copy is caught and shown,
    ''' and KondisiAwalPengaturanRestore is called only after the copy succeeds.
    ''' </summary>
    Private Sub Cmdprosesbackup_Click(sender As Object, e As EventArgs) Handles cmdprosesbackup.Click
        If txtfilebackup.Text = "" Then
            MessageBox.Show("Pilih lokasi dimana database akan disimpan !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim result As DialogResult = MessageBox.Show("Apakah anda yakin ingin backup database ?", "Konfirmasi Database", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Try
                    ' The source is passed as a fixed SQLite connection string, not the shared
                    ' LokasiDB that restore and clean use.
                    BackupDatabase("Data Source=C:\Program Files\Pos Ralnofen\Renvovik\Renvovik.db;Version=3;", txtfilebackup.Text)
                    MessageBox.Show("Backup database berhasil disimpan.")
                    KondisiAwalPengaturanRestore()

                Catch ex As Exception
                    MessageBox.Show("Terjadi kesalahan saat backup database: " & ex.Message)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Here LokasiDB is a connection-string parameter that hides the shared field of the same name.
    ''' ATTACH opens the destination file as schema BackupDB on the same connection, creating the
    ''' file if it does not exist, so one statement can read a live table and write its copy.
    ''' </summary>
    Private Sub BackupDatabase(ByVal LokasiDB As String, ByVal destinationFilePath As String)
        Using connection As New SQLiteConnection(LokasiDB)
            connection.Open()
            Using attachCommand As New SQLiteCommand(connection)
                ' ATTACH takes an expression for the file name, so the path is bound as a
                ' parameter and needs no quoting.
                attachCommand.CommandText = "ATTACH DATABASE @path AS BackupDB;"
                attachCommand.Parameters.AddWithValue("@path", destinationFilePath)
                attachCommand.ExecuteNonQuery()
                ' Cleared because the same command object is reused for the CREATE and DETACH
                ' statements below, which take no parameters.
                attachCommand.Parameters.Clear()
                Dim tableNames As New List(Of String)
                ' sqlite_sequence is SQLite's internal AUTOINCREMENT counter table, and names
                ' starting with sqlite_ are reserved for CREATE TABLE, so it is skipped. All names
                ' are gathered into the list first, so this reader is closed before any table is
                ' created.
                Using tableCommand As New SQLiteCommand("SELECT name FROM sqlite_master WHERE type='table' AND name<>'sqlite_sequence';", connection)
                    Using reader As SQLiteDataReader = tableCommand.ExecuteReader()
                        While reader.Read()
                            tableNames.Add(reader.GetString(0))
                        End While
                    End Using
                End Using
                For Each tableName As String In tableNames
                    ' Wraps the name in double quotes and doubles any quote inside it, so my"tab
                    ' becomes "my""tab". Names with spaces or quotes therefore stay valid
                    ' identifiers.
                    Dim quotedName As String = """" & tableName.Replace("""", """""") & """"
                    ' CREATE TABLE ... AS SELECT copies column names and rows only. Primary keys,
                    ' indexes, constraints and defaults are not carried into the backup. If the
                    ' destination already holds a table with that name, the statement throws and
                    ' the remaining tables are not copied.
                    attachCommand.CommandText = String.Format("CREATE TABLE BackupDB.{0} AS SELECT * FROM {1};", quotedName, quotedName)
                    ' Each statement commits on its own, so tables copied before a failure stay in
                    ' the backup file.
                    attachCommand.ExecuteNonQuery()
                Next
                attachCommand.CommandText = "DETACH DATABASE BackupDB;"
                attachCommand.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Only fills txtfilerestore. Cancelling the dialog keeps whatever path was there before, and
    ''' the filter offers only .db files.
    ''' </summary>
    Private Sub Cmdcarirestore_Click(sender As Object, e As EventArgs) Handles cmdcarirestore.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "File Backup POS|*.db"
        openFileDialog.Title = "Pilih File Backup"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim selectedFilePath As String = openFileDialog.FileName
            txtfilerestore.Text = selectedFilePath
        End If
    End Sub

    ''' <summary>
    ''' Needs a chosen file and a Yes answer. The prompt warns that the program closes after a
    ''' successful restore, which the End below carries out.
    ''' </summary>
    Private Sub Cmdprosesrestore_Click(sender As Object, e As EventArgs) Handles cmdprosesrestore.Click
        If txtfilerestore.Text = "" Then
            MessageBox.Show("Pilih file database terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim result As DialogResult = MessageBox.Show("Apakah anda ingin restore database ? Setelah berhasil tersimpan aplikasi akan tertutup otomatis.", "Konfirmasi Database", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Try
                    Using conn As New SQLiteConnection(LokasiDB)
                        conn.Open()
                        Dim sourceFilePath As String = txtfilerestore.Text
                        ' Two statements run in one command: the attach, then the first table
                        ' merge. NewDB stays attached to conn for every later command, which is
                        ' why all of them share this one open connection. REPLACE INTO inserts
                        ' each backup row and first deletes any live row with the same primary or
                        ' unique key. Live rows whose keys are absent from the backup are kept, so
                        ' tables are merged rather than overwritten. SELECT * requires each backup
                        ' table to have the same column count and order as the live one.
                        Dim attachSql As String = "ATTACH DATABASE @path AS NewDB; 
                                                      REPLACE INTO Tb_JenisItem SELECT * FROM NewDB.Tb_JenisItem;"
                        Dim cmd As New SQLiteCommand(attachSql, conn)
                        cmd.Parameters.AddWithValue("@path", sourceFilePath)
                        cmd.ExecuteNonQuery()
                        ' Each merge commits separately. If one table fails, the tables before it
                        ' stay merged and the rest are skipped by the jump to Catch.
                        Dim sqlCustomer As String = "REPLACE INTO Tb_Customer SELECT * FROM NewDB.Tb_Customer;"
                        Dim cmdCustomer As New SQLiteCommand(sqlCustomer, conn)
                        cmdCustomer.ExecuteNonQuery()
                        Dim sqlKonsinyasiMasuk As String = "REPLACE INTO Tb_KonsinyasiMasuk SELECT * FROM NewDB.Tb_KonsinyasiMasuk;"
                        Dim cmdKonsinyasiMasuk As New SQLiteCommand(sqlKonsinyasiMasuk, conn)
                        cmdKonsinyasiMasuk.ExecuteNonQuery()
                        Dim sqlListItem As String = "REPLACE INTO Tb_ListItem SELECT * FROM NewDB.Tb_ListItem;"
                        Dim cmdListItem As New SQLiteCommand(sqlListItem, conn)
                        cmdListItem.ExecuteNonQuery()
                        Dim sqlLoginHistory As String = "REPLACE INTO Tb_LoginHistory SELECT * FROM NewDB.Tb_LoginHistory;"
                        Dim cmdLoginHistory As New SQLiteCommand(sqlLoginHistory, conn)
                        cmdLoginHistory.ExecuteNonQuery()
                        Dim sqlMutasiItem As String = "REPLACE INTO Tb_MutasiItem SELECT * FROM NewDB.Tb_MutasiItem;"
                        Dim cmdMutasiItem As New SQLiteCommand(sqlMutasiItem, conn)
                        cmdMutasiItem.ExecuteNonQuery()
                        Dim sqlPembelian As String = "REPLACE INTO Tb_Pembelian SELECT * FROM NewDB.Tb_Pembelian;"
                        Dim cmdPembelian As New SQLiteCommand(sqlPembelian, conn)
                        cmdPembelian.ExecuteNonQuery()
                        Dim sqlPenjualan As String = "REPLACE INTO Tb_Penjualan SELECT * FROM NewDB.Tb_Penjualan;"
                        Dim cmdPenjualan As New SQLiteCommand(sqlPenjualan, conn)
                        cmdPenjualan.ExecuteNonQuery()
                        Dim sqlProfil As String = "REPLACE INTO Tb_Profil SELECT * FROM NewDB.Tb_Profil;"
                        Dim cmdProfil As New SQLiteCommand(sqlProfil, conn)
                        cmdProfil.ExecuteNonQuery()
                        Dim sqlPurchaseOrder As String = "REPLACE INTO Tb_PurchaseOrder SELECT * FROM NewDB.Tb_PurchaseOrder;"
                        Dim cmdPurchaseOrder As New SQLiteCommand(sqlPurchaseOrder, conn)
                        cmdPurchaseOrder.ExecuteNonQuery()
                        Dim sqlReturKonsinyasi As String = "REPLACE INTO Tb_ReturKonsinyasi SELECT * FROM NewDB.Tb_ReturKonsinyasi;"
                        Dim cmdReturKonsinyasi As New SQLiteCommand(sqlReturKonsinyasi, conn)
                        cmdReturKonsinyasi.ExecuteNonQuery()
                        Dim sqlSatuan As String = "REPLACE INTO Tb_Satuan SELECT * FROM NewDB.Tb_Satuan;"
                        Dim cmdSatuan As New SQLiteCommand(sqlSatuan, conn)
                        cmdSatuan.ExecuteNonQuery()
                        Dim sqlStockOpname As String = "REPLACE INTO Tb_StockOpname SELECT * FROM NewDB.Tb_StockOpname;"
                        Dim cmdStockOpname As New SQLiteCommand(sqlStockOpname, conn)
                        cmdStockOpname.ExecuteNonQuery()
                        ' Tb_Pengguna is not among the merged tables, so user accounts are not
                        ' taken from the backup.
                        Dim sqlSupplier As String = "REPLACE INTO Tb_Supplier SELECT * FROM NewDB.Tb_Supplier;"
                        Dim cmdSupplier As New SQLiteCommand(sqlSupplier, conn)
                        cmdSupplier.ExecuteNonQuery()
                        MessageBox.Show("Database berhasil di-restore.", "Restore Berhasil", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' End ends the process at once instead of returning to the form, so the
                        ' connection is closed explicitly just before it.
                        conn.Close()
                        End
                    End Using
                Catch ex As Exception
                    ' A failure here does not end the program. It shows the message and leaves any
                    ' tables already merged as they are.
                    MessageBox.Show(String.Format("Terjadi kesalahan: {0}", ex.Message))
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' There is no Try here, so a failing statement throws out of the handler and leaves the later
    ''' tables untouched. Each table is handled on its own fresh connection and commits separately.
    ''' Tb_LoginHistory and Tb_Profil are not emptied.
    ''' </summary>
    Private Sub Cmdcleandatabase_Click(sender As Object, e As EventArgs) Handles cmdcleandatabase.Click
        Dim result As DialogResult = MessageBox.Show("Apakah anda yakin ingin bersihkan database ? Seluruh data otomatis akan terhapus.", "Konfirmasi Database", MessageBoxButtons.YesNo)
        If result = DialogResult.Yes Then
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querycustomer As String = "DELETE FROM Tb_Customer"
                Using command As New SQLiteCommand(querycustomer, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim queryjenisitem As String = "DELETE FROM Tb_JenisItem"
                Using command As New SQLiteCommand(queryjenisitem, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querykonsinyasimasuk As String = "DELETE FROM Tb_KonsinyasiMasuk"
                Using command As New SQLiteCommand(querykonsinyasimasuk, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querylistitem As String = "DELETE FROM Tb_ListItem"
                Using command As New SQLiteCommand(querylistitem, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querymutasiitem As String = "DELETE FROM Tb_MutasiItem"
                Using command As New SQLiteCommand(querymutasiitem, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querypembelian As String = "DELETE FROM Tb_Pembelian"
                Using command As New SQLiteCommand(querypembelian, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                ' Removes every account except USR001, whose password is reset in the next block.
                Dim queryuser As String = "DELETE FROM Tb_Pengguna WHERE UserId NOT IN ('USR001')"
                Using command As New SQLiteCommand(queryuser, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim securityadmin As String = ""
                ' Reads the BCrypt salt stored for USR001 in the Security column, so the new hash
                ' is built from that same stored salt.
                Dim selectQueryadmin As String = "SELECT Security FROM Tb_Pengguna WHERE UserId = @userid"
                Using selectCommand As New SQLiteCommand(selectQueryadmin, connection)
                    selectCommand.Parameters.AddWithValue("@userid", "USR001")
                    Using reader As SQLiteDataReader = selectCommand.ExecuteReader()
                        If reader.Read() Then
                            securityadmin = reader("Security").ToString()
                        End If
                    End Using
                End Using
                ' Resets USR001 to a fixed default password, hashed with the stored salt read
                ' above.
                Dim newpasswordadmin As String = BCrypt.Net.BCrypt.HashPassword("admin", securityadmin)
                Dim queryuserupdate2 As String = "UPDATE Tb_Pengguna SET UserPassword = @userpassword WHERE UserId = @userid"
                Using command As New SQLiteCommand(queryuserupdate2, connection)
                    command.Parameters.AddWithValue("@userpassword", newpasswordadmin)
                    command.Parameters.AddWithValue("@userid", "USR001")
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querypenjualan As String = "DELETE FROM Tb_Penjualan"
                Using command As New SQLiteCommand(querypenjualan, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querypurchaseorder As String = "DELETE FROM Tb_PurchaseOrder"
                Using command As New SQLiteCommand(querypurchaseorder, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim queryreturkonsinyasi As String = "DELETE FROM Tb_ReturKonsinyasi"
                Using command As New SQLiteCommand(queryreturkonsinyasi, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querysatuan As String = "DELETE FROM Tb_Satuan"
                Using command As New SQLiteCommand(querysatuan, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querystockopname As String = "DELETE FROM Tb_StockOpname"
                Using command As New SQLiteCommand(querystockopname, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim querysupplier As String = "DELETE FROM Tb_Supplier"
                Using command As New SQLiteCommand(querysupplier, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
            ' As after a restore, End terminates the program once this message is dismissed.
            MessageBox.Show("Database berhasil dibersihkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        End If
    End Sub

End Class
