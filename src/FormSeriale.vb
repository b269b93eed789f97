' Lets the user pick a serial port and baud rate. At load it fills one list with the ports present
' and the other with five fixed rates, then preselects the stored Porta_Seriale and Baud_Rate.
' Each selection change writes the value to the shared setting, applies it to SerialPort1 and
' calls Salva_Porta. Labels follow Lingua, and the back button returns to FrmSetup.
Imports System.IO.Ports
Imports System.IO.Directory
Public Class FormSeriale

    Public PortName As String

    Private Sub FormSeriale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ComboPorta.Items.Clear()
            ' First_Porta becomes COM1 if present, otherwise the first of COM2 to COM10 met in
            ' enumeration order. For example, ports listed as COM4 then COM3 give COM4. Other
            ' names leave it unchanged.
            First_Porta = Nothing
            ' The loop variable is the public field PortName, so after the loop it holds the last
            ' port listed.
            For Each PortName In SerialPort.GetPortNames
                If PortName = "COM1" Then
                    First_Porta = "COM1"
                ElseIf PortName = "COM2" Then
                    If First_Porta = "" Then
                        First_Porta = "COM2"
                    End If
                ElseIf PortName = "COM3" Then
                    If First_Porta = "" Then
                        First_Porta = "COM3"
                    End If
                ElseIf PortName = "COM4" Then
                    If First_Porta = "" Then
                        First_Porta = "COM4"
                    End If
                ElseIf PortName = "COM5" Then
                    If First_Porta = "" Then
                        First_Porta = "COM5"
                    End If
                ElseIf PortName = "COM6" Then
                    If First_Porta = "" Then
                        First_Porta = "COM6"
                    End If
                ElseIf PortName = "COM7" Then
                    If First_Porta = "" Then
                        First_Porta = "COM7"
                    End If
                ElseIf PortName = "COM8" Then
                    If First_Porta = "" Then
                        First_Porta = "COM8"
                    End If
                ElseIf PortName = "COM9" Then
                    If First_Porta = "" Then
                        First_Porta = "COM9"
                    End If
                ElseIf PortName = "COM10" Then
                    If First_Porta = "" Then
                        First_Porta = "COM10"
                    End If
                End If
                ComboPorta.Items.Add(PortName)
            Next PortName
            ' When this matches a listed port, the change event fires and saves the setting during
            ' load.
            ComboPorta.SelectedItem = Porta_Seriale

            ComboBaud.Items.Add("9600")
            ComboBaud.Items.Add("19200")
            ComboBaud.Items.Add("38400")
            ComboBaud.Items.Add("57600")
            ComboBaud.Items.Add("115200")
            ' A Baud_Rate outside the five listed rates leaves no rate selected. A match raises
            ' ComboBaud_SelectedIndexChanged, which saves again.
            Select Case Baud_Rate
                Case = 9600
                    ComboBaud.SelectedIndex = 0
                Case = 19200
                    ComboBaud.SelectedIndex = 1
                Case = 38400
                    ComboBaud.SelectedIndex = 2
                Case = 57600
                    ComboBaud.SelectedIndex = 3
                Case = 115200
                    ComboBaud.SelectedIndex = 4
            End Select


        Catch ex As Exception 'gestione errori
        End Try
        ' Kept outside the Try so the texts are set even if filling the lists fails.
        Select_Lingua()
    End Sub
    Sub Select_Lingua()
        If Lingua = 0 Then
            LabelPorta.Text = "PORTA COM"
            Butt_Back.Text = "Ritorna"
            Me.Text = "Connessioni"
        Else
            LabelPorta.Text = "COM PORT"
            Butt_Back.Text = "Home"
            Me.Text = "Connections"
        End If
    End Sub

    Private Sub Butt_Back_Click(sender As Object, e As EventArgs) Handles Butt_Back.Click
        ' FrmSetup is enabled again before it is shown, so it accepts input once this form closes.
        FrmSetup.Enabled = True
        FrmSetup.Show()
        FrmSetup.Focus()
        Me.Close()

    End Sub

    Private Sub ComboBaud_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBaud.SelectedIndexChanged
        ' The item text is converted to a number, so "19200" becomes 19200.
        Baud_Rate = CInt(ComboBaud.SelectedItem)        'salva impostazioni selezionate.....
        Try
            ' An error applying the rate is ignored, and the setting is still saved.
            SerialPort1.BaudRate = Baud_Rate
        Catch ex As Exception 'gestione errori
        End Try
        Salva_Porta()
    End Sub

    Private Sub ComboPorta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPorta.SelectedIndexChanged
        Porta_Seriale = CStr(ComboPorta.SelectedItem)        'salva impostazioni selezionate.....
        Try
            ' As with the baud rate, an error here is ignored, and the port name is saved anyway.
            SerialPort1.PortName = Porta_Seriale
        Catch ex As Exception 'gestione errori
        End Try
        Salva_Porta()
    End Sub

End Class
