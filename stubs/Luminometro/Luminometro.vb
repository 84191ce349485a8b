' Stand-in for the luminometer (the device on the serial port FormExecucaoServico reads). It makes a
' pseudo-terminal, names it with the serial port given (a symlink such as /dev/ttyUSB9, which
' SerialPortNames lists) and puts in it the readings of the file given, in order, one at a time: each
' reading waits in the port as one line of 109 TAB-separated fields (the value in field 108) until the
' program, opening the port, has read it; then comes the next. It stops when the readings run out.
' Mono opens the port only with ptyshim.so preloaded (see ptyshim.c).
' Usage: mono Luminometro.exe leituras.txt /dev/ttyUSB9
Imports System.IO
Imports System.Text
Imports System.Threading

Module Luminometro
    Const O_RDWR As Integer = 2, O_NOCTTY As Integer = &H100, FIONREAD As Integer = &H541B

    Declare Function posix_openpt Lib "libc" (flags As Integer) As Integer
    Declare Function grantpt Lib "libc" (fd As Integer) As Integer
    Declare Function unlockpt Lib "libc" (fd As Integer) As Integer
    Declare Function ptsname Lib "libc" (fd As Integer) As IntPtr
    Declare Function open Lib "libc" (caminho As String, flags As Integer) As Integer
    Declare Function close Lib "libc" (fd As Integer) As Integer
    Declare Function tcgetattr Lib "libc" (fd As Integer, termios As Byte()) As Integer
    Declare Sub cfmakeraw Lib "libc" (termios As Byte())
    Declare Function tcsetattr Lib "libc" (fd As Integer, quando As Integer, termios As Byte()) As Integer
    Declare Function write Lib "libc" (fd As Integer, dados As Byte(), tamanho As IntPtr) As IntPtr
    Declare Function ioctl Lib "libc" (fd As Integer, pedido As IntPtr, ByRef valor As Integer) As Integer
    Declare Function symlink Lib "libc" (alvo As String, caminho As String) As Integer
    Declare Function unlink Lib "libc" (caminho As String) As Integer

    Sub Main(args As String())
        Dim leituras As String() = File.ReadAllLines(args(0))
        Dim porta As String = args(1)
        Dim mestre As Integer = posix_openpt(O_RDWR Or O_NOCTTY)
        grantpt(mestre)
        unlockpt(mestre)
        Dim escravo As String = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptsname(mestre))

        ' Held open (raw, no echo) so a line stays in the port while the program has it closed, and
        ' to see how much of it is still unread.
        Dim fd As Integer = open(escravo, O_RDWR Or O_NOCTTY)
        Dim termios(255) As Byte
        tcgetattr(fd, termios)
        cfmakeraw(termios)
        tcsetattr(fd, 0, termios)

        If File.Exists(porta) AndAlso (File.GetAttributes(porta) And FileAttributes.ReparsePoint) <> 0 Then unlink(porta)
        If symlink(escravo, porta) <> 0 Then Throw New IOException("Nao foi possivel criar " & porta)
        Console.WriteLine(porta & " -> " & escravo & ": " & leituras.Length & " leitura(s)")

        For Each leitura As String In leituras
            Dim campos(108) As String
            campos(108) = leitura
            Dim linha As Byte() = Encoding.ASCII.GetBytes(String.Join(vbTab, campos) & vbLf)
            write(mestre, linha, New IntPtr(linha.Length))
            ' The line reaches the port a moment after the write; then waits until it is read.
            Dim pendentes As Integer
            Do
                Thread.Sleep(100)
                ioctl(fd, New IntPtr(FIONREAD), pendentes)
            Loop While pendentes > 0
            Console.WriteLine("lida: " & leitura)
        Next

        unlink(porta)
        close(fd)
        close(mestre)
    End Sub
End Module
