Imports System.IO

''' <summary>
''' Points |DataDirectory| at a fresh copy of the database the build laid beside the tests.
''' </summary>
Public Class BancoNovo
    Implements IDisposable

    Public ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "jalrerex-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Pasta)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "jalrerex.sdf"), Path.Combine(Pasta, "jalrerex.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Pasta)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Try
            Directory.Delete(Pasta, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
