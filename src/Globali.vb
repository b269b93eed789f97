Module Globali

    Public First_Porta As String
    Public Porta_Seriale As String
    Public Baud_Rate As Integer
    Public Lingua As Integer   ' 0 italiano, altro inglese

    ' Port and rate are kept in this file beside the program, one a line.
    Private Function File_Porta() As String
        Return IO.Path.Combine(My.Application.Info.DirectoryPath, "Seriale.txt")
    End Function

    Sub Salva_Porta()
        IO.File.WriteAllLines(File_Porta(), {Porta_Seriale, CStr(Baud_Rate)})
    End Sub

    ' Called once at start by FrmSetup; with no file yet both keep their defaults.
    Sub Leggi_Porta()
        If Not IO.File.Exists(File_Porta()) Then Exit Sub
        Dim Righe = IO.File.ReadAllLines(File_Porta())
        Porta_Seriale = Righe(0)
        Baud_Rate = CInt(Righe(1))
    End Sub

End Module
