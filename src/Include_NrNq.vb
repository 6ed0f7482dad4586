''' <summary>
''' Loads comma-separated Ph, Nr and Nq values from SJ_KEISU.dat into the shared Nrq. Get_NrNq_Data
''' switches to NORNELOR_PATH and calls Read_NrNq_Data, which skips a header line.
''' </summary>
Module Include_NrNq
    Structure NrNq_Data
        Public n As Integer
        Public Ph() As Double
        Public Nr() As Double
        Public Nq() As Double

        Public Sub Init(ByVal m As Integer)
            n = m
            ReDim Preserve Ph(n) : ReDim Preserve Nr(n) : ReDim Preserve Nq(n)
        End Sub
    End Structure

    Public Nrq As NrNq_Data

    Public Sub Get_NrNq_Data()

        ' The file name is relative, so the drive and the directory must both point at NORNELOR_PATH,
        ' because ChDir alone does not change the drive.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Call Read_NrNq_Data("SJ_KEISU.dat")


    End Sub

    Private Function Read_NrNq_Data(ByVal FileName As String) As Integer

        Dim k As Integer = 0


        Try

            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sr.ReadLine()
                Do While sr.Peek() >= 0
                    Dim ss() As String
                    ss = sr.ReadLine.Split(",")
                    ' Init(k) grows each array to k+1 with Preserve, so earlier rows survive;
                    ' after the loop n becomes the row count, e.g. 3 data lines give indices 0 to
                    ' 2 and n = 3.
                    Nrq.Init(k)
                    Nrq.Ph(k) = Val(ss(0))
                    Nrq.Nr(k) = Val(ss(1))
                    Nrq.Nq(k) = Val(ss(2))
                    k = k + 1
                Loop

                Nrq.n = k
            End Using
        Catch ex As Exception
            ' A line with fewer than three fields also ends here, keeping rows already read.
            MsgBox(FileName & " : " & ex.Message, MsgBoxStyle.Critical)
            Return -1
        End Try

        Return 0


    End Function


End Module
