Imports MySqlConnector
Imports System.Text
Imports System.Net
Imports System.Management
Public Class FrmRegister
    '-------------------------------
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    '------------------
    Dim logmsg As String
    '-----------
    Private Sub FrmRegister_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '-----conn db---
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        '-----
        TxtMyMac.Text = GetMyMac()
        MyDB_Mack()
        If TxtDBMac.Text = TxtMyMac.Text Then
            BtnRegister.Enabled = False
        End If
    End Sub

    Private Sub ButtLoad_Click(sender As Object, e As EventArgs) Handles ButtLoad.Click
        MyDB_Mack()
        '--------------
        Dim command As New MySqlCommand("SELECT AddID, AddOne, AddTwo From RegdLog Order By AddID", BimConn)
        Dim uList As MySqlDataReader
        uList = command.ExecuteReader()
        While uList.Read()
            ' Both stored columns are passed back through SimpleCrypt, which undoes the encoding
            ' applied when the rows were inserted.
            ListBox1.Items.Add(uList(0) & ", " & SimpleCrypt(uList(1)) & " - " & SimpleCrypt(uList(2)))
        End While
        uList.Close()
    End Sub
    Function RandomString(ByVal r As Random)
        Dim str As String = "ABCDEFGHIJKLMNOPQR:STUV:WXYZ:abcde:fghijk:lmnopq:rstuvwxyz0123456789"
        Dim ourstring As New Text.StringBuilder
        'Iterate for each Character
        Dim charCount As Integer = r.Next(15, 33)
        For i As Integer = 1 To charCount
            Dim pos As Integer = r.Next(0, str.Length)
            ourstring.Append(str.Substring(pos, 1))
        Next
        Return ourstring.ToString
    End Function
    Public Function GetMyMac() As String
        Dim MyMac As String = String.Empty
        Dim SystemInfo = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim MyEnumeration = SystemInfo.GetInstances()

        ' Only the first adapter with IPEnabled true is used; later ones are skipped once MyMac is
        ' set, and an empty string is returned if none qualify.
        For Each [Object] As ManagementObject In MyEnumeration
            If MyMac = String.Empty And CBool([Object].Properties("IPEnabled").Value) Then
                MyMac = [Object].Properties("MacAddress").Value.ToString
            End If
        Next
        GetMyMac = MyMac
    End Function
    Public Function SimpleCrypt(Text As String) As String
        Dim I As Integer
        Dim mychar As String
        ' Each character below code 128 gains 128 and each above loses 128, so the function is its
        ' own inverse: "A" (65) becomes 193, and 193 becomes 65 again.
        For I = 1 To Len(Text)
            If Asc(Mid$(Text, I, 1)) < 128 Then
                mychar = Asc(Mid$(Text, I, 1)) + 128
            ElseIf Asc(Mid$(Text, I, 1)) > 128 Then
                mychar = Asc(Mid$(Text, I, 1)) - 128
            End If
            Mid$(Text, I, 1) = Chr(mychar)
        Next I
        SimpleCrypt = Text
    End Function

    Public Sub SetRegd_Code()
        Dim aStore As New Random
        Dim abc As Integer = 1
        Do
            ' Row 53 holds the encoded MAC that MyDB_Mack reads back, and row 61 the encoded host
            ' name. Every other row from 1 to 119 gets a random filler string, and every row
            ' stores the encoded current time and date in AddTwo.
            If abc = 53 Then
                Dim Codez As New MySqlCommand("INSERT INTO RegdLog (AddID, AddOne, AddTwo) VALUES (@AddID, @AddOne, @AddTwo)", BimConn)
                Codez.Parameters.AddWithValue("@AddID", abc)
                Codez.Parameters.AddWithValue("@AddOne", SimpleCrypt(TxtMyMac.Text))
                Codez.Parameters.AddWithValue("@AddTwo", SimpleCrypt(TimeOfDay & Date.Now))
                Codez.ExecuteNonQuery()
            ElseIf abc = 61 Then
                Dim Codez As New MySqlCommand("INSERT INTO RegdLog (AddID, AddOne, AddTwo) VALUES (@AddID, @AddOne, @AddTwo)", BimConn)
                Codez.Parameters.AddWithValue("@AddID", abc)
                Codez.Parameters.AddWithValue("@AddOne", SimpleCrypt(Dns.GetHostName))
                Codez.Parameters.AddWithValue("@AddTwo", SimpleCrypt(TimeOfDay & Date.Now))
                Codez.ExecuteNonQuery()
            Else
                Dim Codez As New MySqlCommand("INSERT INTO RegdLog (AddID, AddOne, AddTwo) VALUES (@AddID, @AddOne, @AddTwo)", BimConn)
                Codez.Parameters.AddWithValue("@AddID", abc)
                Codez.Parameters.AddWithValue("@AddOne", SimpleCrypt(RandomString(aStore)))
                Codez.Parameters.AddWithValue("@AddTwo", SimpleCrypt(TimeOfDay & Date.Now))
                Codez.ExecuteNonQuery()
            End If
            abc += 1
        Loop While abc <= 119
        logmsg = "Software Registered successfully"
        Write_Logs(logmsg)
        MsgBox("Registration completed.")
    End Sub
    Public Sub MyDB_Mack()
        Dim aStore As String
        Try
            Dim commandr As New MySqlCommand("SELECT AddOne From RegdLog Where AddID=53", BimConn)
            Dim drr As MySqlDataReader
            drr = commandr.ExecuteReader()

            If drr.Read Then
                ' If row 53 is missing, aStore is never assigned before it is decoded.
                aStore = drr(0).ToString
            End If
            drr.Close()

            TxtDBMac.Text = SimpleCrypt(aStore)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub Make_GSD_Codez()
        ' Any conversion error is skipped, so a field that fails to parse keeps its default of 0.
        On Error Resume Next
        '-------------
        Dim A, b, C, D As Double
        Dim XcMul As Double = 23
        ' The machine code is read as four numeric fields at positions 1-4, 6-9, 11-14 and 16-17.
        A = CDbl(Mid(TxtMCode.Text, 1, 4)) : b = CDbl(Mid(TxtMCode.Text, 6, 4))
        C = CDbl(Mid(TxtMCode.Text, 11, 4)) : D = CDbl(Mid(TxtMCode.Text, 16, 2))
        '-----------
        Dim Tcode As String = (((b + C) * XcMul) + (A + D)) & Math.Abs((A + D) - b) * XcMul & ((b + D) * XcMul) & ((D * C) / 2)
        ' The first 16 digits are grouped in fours; from the example above the Tag becomes
        ' "1160-1022-7704-6230".
        TxtPCode.Tag = Mid(Tcode, 1, 4) & "-" & Mid(Tcode, 5, 4) & "-" & Mid(Tcode, 9, 4) & "-" & Mid(Tcode, 13, 4)
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub BtnRegister_Click(sender As Object, e As EventArgs) Handles BtnRegister.Click
        Dim Result As Integer = MsgBox("Are you sure to register?", vbYesNo)
        If Result = MsgBoxResult.Yes Then
            '----------
            Make_GSD_Codez()
            '-----match--
            If TxtPCode.Text = TxtPCode.Tag Then
                SetRegd_Code()
            Else
                MsgBox("Product code you entered is invalid.", vbCritical, "Sorry")
            End If
        End If
    End Sub
    Public Sub Get_Actv_Code()
        On Error Resume Next
        '-------------
        Dim ChrAsi As String
        Dim li As Long
        ' The loop starts at the second character, so the first MAC character is dropped. Each
        ' remaining character is replaced by its decimal character code; for example "00:1A" gives
        ' 48, 58, 49, 65, which join to "48584965".
        For li = 2 To Len(TxtMyMac.Text)
            Dim vb As Char = Mid(TxtMyMac.Text, li, 1)
            Dim code As Integer = Convert.ToByte(vb)
            ChrAsi &= code
        Next
        TxtMCode.Text = ChrAsi
        '-----------
    End Sub
    '------
    Private Sub BtnActivate_Click(sender As Object, e As EventArgs) Handles BtnActivate.Click
        Get_Actv_Code()
    End Sub

End Class
