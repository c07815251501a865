Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' The tests share one database file and the static state below, so they must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers. Each test gets a fresh database and the report definitions laid out in the working
''' folder under the names the program opens (as the start command lays them out), and runs on its
''' own STA thread, so My.Forms gives it fresh default instances. While it runs, a timer answers the
''' modal windows the program opens: message boxes are recorded in Pesan and answered from Jawaban
''' (or with their first button), other modal forms are handed to SaatDialog (or closed).
''' </summary>
Public Module Uji
    Public Const FileDB As String = "C:\Program Files\Pos Ralnofen\Renvovik\Renvovik.db"
    Public Pesan As New List(Of String)
    Public Jawaban As New Queue(Of DialogResult)
    Public SaatDialog As Action(Of Form)

    Friend ReadOnly Property Layar As POS.My.MyProject.MyForms
        Get
            Return POS.My.MyProject.Forms
        End Get
    End Property

    Public Sub SiapkanData()
        If File.Exists(FileDB) Then File.Delete(FileDB)
        Using conn As New SQLiteConnection("Data Source=" & FileDB & ";Version=3;")
            conn.Open()
            Using cmd As New SQLiteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Renvovik.sql")), conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim report = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "report")
        For Each rdlc In If(Directory.Exists(report), Directory.GetFiles(report, "*.rdlc"), {})
            File.Copy(rdlc, "C:\Program Files\Pos Ralnofen\report\" & Path.GetFileName(rdlc), True)
        Next
    End Sub

    Public Sub Jalankan(aksi As Action, Optional dataBaru As Boolean = True)
        If dataBaru Then SiapkanData()
        Pesan.Clear()
        Jawaban.Clear()
        SaatDialog = Nothing
        Dim galat As ExceptionDispatchInfo = Nothing
        Dim utas As New Thread(
            Sub()
                Dim jam As New System.Windows.Forms.Timer With {.Interval = 20}
                AddHandler jam.Tick, AddressOf JawabModal
                jam.Start()
                Try
                    aksi()
                Catch ex As Exception
                    galat = ExceptionDispatchInfo.Capture(ex)
                Finally
                    jam.Dispose()
                    For Each f In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        utas.SetApartmentState(ApartmentState.STA)
        utas.Start()
        utas.Join()
        If galat IsNot Nothing Then galat.Throw()
    End Sub

    Private ReadOnly Dijawab As New HashSet(Of Form)

    Private Sub JawabModal(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not Dijawab.Contains(x)).ToList()
            Dijawab.Add(f)
            Dim teks = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If teks IsNot Nothing Then
                Pesan.Add(teks.GetValue(f))
                Dim tombol = f.Controls.OfType(Of Button)().OrderBy(Function(b) b.Left).ToList()
                Dim jawab = If(Jawaban.Count > 0, Jawaban.Dequeue().ToString(), tombol(0).Text)
                tombol.First(Function(b) b.Text.Replace("&", "") = jawab).PerformClick()
            ElseIf SaatDialog IsNot Nothing Then
                ' run after this tick, so that the timer can answer message boxes the handler opens
                Dim saat = SaatDialog
                f.BeginInvoke(Sub() saat(f))
            Else
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>The last message box text shown, or "" when none was.</summary>
    Public Function PesanTerakhir() As String
        Return If(Pesan.Count > 0, Pesan(Pesan.Count - 1), "")
    End Function

    Public Function Nilai(sql As String) As Object
        Using conn As New SQLiteConnection("Data Source=" & FileDB & ";Version=3;")
            conn.Open()
            Using cmd As New SQLiteCommand(sql, conn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Perintah(sql As String)
        Using conn As New SQLiteConnection("Data Source=" & FileDB & ";Version=3;")
            conn.Open()
            Using cmd As New SQLiteCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Entry point of the child process JalankanAnak starts: runs the Shared Sub named
    ''' "Class.Method" (in Tests) through Jalankan on the working folder's database as it is.
    ''' Only the program's End exits with 0.
    ''' </summary>
    Public Function Main(args As String()) As Integer
        Dim nama = args(0).Split("."c)
        Jalankan(Sub() Type.GetType("Tests." & nama(0)).GetMethod(nama(1)).Invoke(Nothing, Nothing), False)
        Console.WriteLine("Tidak sampai End: " & String.Join(" | ", Pesan))
        Return 1
    End Function

    ''' <summary>
    ''' Runs a path that ends in End in a child mono process of Tests.exe (same working folder and
    ''' display) and returns its exit code; a child still running after a minute is killed.
    ''' </summary>
    Public Function JalankanAnak(nama As String) As Integer
        Dim info As New Diagnostics.ProcessStartInfo("mono", """" & Assembly.GetExecutingAssembly().Location & """ " & nama) With {.UseShellExecute = False}
        Using anak = Diagnostics.Process.Start(info)
            If Not anak.WaitForExit(60000) Then
                anak.Kill()
                Throw New TimeoutException(nama & " tidak selesai dalam satu menit")
            End If
            Return anak.ExitCode
        End Using
    End Function

    ''' <summary>Logs in through FormLogin as the program starts it.</summary>
    Public Sub Masuk(Optional username As String = "admin", Optional password As String = "admin")
        Layar.FormLogin.Show()
        Layar.FormLogin.txtusername.Text = username
        Layar.FormLogin.txtpassword.Text = password
        Layar.FormLogin.cmdlogin.PerformClick()
    End Sub
End Module
