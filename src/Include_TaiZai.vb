Module Include_TaiZai

    Structure Taizai_Data
        Public count As Integer
        Public no() As Integer
        Public nm() As String

        Public Sub Init()
            ' Room for 101 names. A longer list throws inside Read_Taizai_Data, where the entry is
            ' cleared and -1 is returned.
            ReDim no(100)
            ReDim nm(100)
        End Sub
    End Structure

    Public Sub Get_Taizai_Data()

        Dim fmax As Integer = 4
        ReDim Include.NORNELOR.Tzi(fmax - 1)
        For kk = 0 To fmax - 1

            Include.NORNELOR.Tzi(kk).Init()

        Next kk

        Dim Ffn As String

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        For j = 0 To fmax - 1

            ' Index j fixes which file fills Tzi(j).
            Select Case j
                Case 0

                    Ffn = "TIRDD.DAT"

                Case 1

                    Ffn = "TIBL_A.DAT"

                Case 2

                    Ffn = "TIKBL_A.DAT"

                Case Else

                    Ffn = "TIROP_A.DAT"

            End Select
            Call Read_Taizai_Data(Ffn, j)

        Next
    End Sub

    Public Function Read_Taizai_Data(ByVal FileName As String, ByVal sw As Integer) As Integer

        ' #define 待材配置 用　ReadData Input

        Try

            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                Dim s As String
                Dim max_c As Integer

                ' Seeding with "$" makes the loop run at least once, and it skips every leading
                ' line that starts with "$".
                s = "$"
                Do While Mid(s, 1, 1) = "$"
                    s = sr.ReadLine
                Loop

                max_c = Val(s)   '  max_c = # OF MEMBER
                ' The count is stored before the names are read; a failed read clears the entry
                ' and resets it to 0.
                NORNELOR.Tzi(sw).count = max_c

                s = sr.ReadLine      ' Dammy Data
                For i = 0 To max_c - 1
                    ' 階略名 の 読み込み

                    s = sr.ReadLine
                    If sw = 0 Then
                        NORNELOR.Tzi(sw).nm(i) = "    φ" & Mid(s, 1, 14).Trim("#")
                    Else
                        NORNELOR.Tzi(sw).nm(i) = "    " & Mid(s, 1, 7)
                    End If
                Next i

            End Using

        Catch ex As Exception
            NORNELOR.Tzi(sw).Init()
            NORNELOR.Tzi(sw).count = 0
            Return -1
        End Try

        Return 0

    End Function

End Module
