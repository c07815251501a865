' Opens one shared SQLite connection to a fixed database file and closes it again. Konfig builds
' the connection string and opens Conn, and TutupKonfig closes and disposes it. The other public
' fields are left for callers to fill.
Imports System.Data.SQLite
Imports System.Data

Module Koneksi
    Public Conn As SQLiteConnection
    Public Da As SQLiteDataAdapter
    Public Ds As DataSet
    Public Cmd As SQLiteCommand
    Public Rd As SQLiteDataReader
    Public Dt As DataTable
    Public LokasiDB As String

    '=================================================================AMBIL LOKASI DB
    Sub Konfig()
        LokasiDB = "Data Source=C:\Program Files\Pos Ralnofen\Renvovik\Renvovik.db;Version=3;"

        Conn = New SQLiteConnection(LokasiDB)
        Try
            ' If opening fails, only a message box appears, and Conn stays assigned but unopened.
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show("Gagal membuka koneksi ke database: " & ex.Message)
        End Try
    End Sub

    Sub TutupKonfig()
        ' This guard covers a call made before Konfig ever ran. Conn keeps its reference after
        ' Dispose, so Konfig must run again before reuse.
        If Conn IsNot Nothing Then
            If Conn.State = ConnectionState.Open Then
                Conn.Close()
            End If
            Conn.Dispose()
        End If
    End Sub
End Module
