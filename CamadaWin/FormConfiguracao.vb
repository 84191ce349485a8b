' Loads a Config through ConfigBLL when the form opens and shows the owner, serial number,
' serial-port settings and sound flag in its controls. A blank stored value falls back to the
' public default fields. Saving writes the controls back into that same Config object, so Load
' must run before Button2, and then passes it to ConfigBLL.Salvar. The port list comes from
' SerialPort.GetPortNames.
Imports CamadaBLL
Imports CamadaDTO
Imports System.IO.Ports


Public Class FormConfiguracao

    Private _config As Config
    Dim com1 As SerialPort = Nothing
    Public ReadTimeout As Integer = 500
    Public BaudRate As Integer = 9600
    Public Parity As String = "Parity.None", StopBits As Integer = 1, DataBits As Integer = 8

    Private Sub FormConfiguracao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim bllconf As New ConfigBLL

        GetSerialPortNames()

        ' The loaded instance is kept in _config because Button2_Click edits and saves this same
        ' object rather than building a new one.
        _config = bllconf.GetConfig

        TextBoxProp.Text = _config.proprietario
        TextBoxNSerie.Text = _config.numeroSerie
        ComboBoxStopBits.Text = _config.stopBits
        If ComboBoxStopBits.Text = "" Then
            ComboBoxStopBits.Text = Me.StopBits
        End If

        TextBoxBaudRate.Text = _config.boundRate
        If TextBoxBaudRate.Text = "" Then
            TextBoxBaudRate.Text = Me.BaudRate
        End If

        ComboBoxDataBits.Text = _config.dataBits
        If ComboBoxDataBits.Text = "" Then
            ComboBoxDataBits.Text = Me.DataBits
        End If

        ' A stored "Parity.Odd" shows as "Odd"; a blank value becomes "none".
        ComboBoxParity.Text = Replace(_config.paridade, "Parity.", "")
        If ComboBoxParity.Text = "" Then
            ComboBoxParity.Text = "none"
        End If

        ComboBoxSelecionaCOM.Text = _config.portaCom

        Dim sinalSonoroConfig As Integer = _config.sinalSonoro

        ' The flag is stored as 1 or 0; any value other than 1 leaves the box unchecked.
        If sinalSonoroConfig = 1 Then
            CheckBoxSonoro.Checked = True
        Else
            CheckBoxSonoro.Checked = False

        End If

    End Sub

    Public Sub GetSerialPortNames()
        ' Get a list of serial port names.
        For Each s As String In My.Computer.Ports.SerialPortNames
        Next

        Dim ports As String() = SerialPort.GetPortNames()
        Dim port As String

        For Each port In ports
            ComboBoxSelecionaCOM.Items.Add(port)
        Next port

    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim bllconf As New ConfigBLL

        _config.proprietario = TextBoxProp.Text
        _config.numeroSerie = TextBoxNSerie.Text
        _config.boundRate = TextBoxBaudRate.Text


        Dim sinaSonoro As Integer

        ' Checked maps to 1 and unchecked to 0, the same values Load tests for.
        If CheckBoxSonoro.Checked = True Then
            sinaSonoro = 1
        Else
            sinaSonoro = 0
        End If
        _config.sinalSonoro = sinaSonoro

        _config.dataBits = ComboBoxDataBits.Text
        ' Parity is stored with a "Parity." prefix, which Load takes off again.
        _config.paridade = "Parity." & ComboBoxParity.Text
        _config.portaCom = ComboBoxSelecionaCOM.Text
        _config.stopBits = ComboBoxStopBits.Text

        bllconf.Salvar(_config)
        Me.Close()

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    Private Sub ComboBoxSelecionaCOM_MouseClick(sender As System.Object, e As System.EventArgs) Handles ComboBoxSelecionaCOM.MouseClick
        ' The list is filled only while it is empty, so repeated clicks do not add the same names
        ' twice. Ports that appear after the first fill are not listed.
        If ComboBoxSelecionaCOM.Items.Count = 0 Then
            Me.GetSerialPortNames()
        End If

    End Sub
End Class
