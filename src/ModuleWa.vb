''' <summary>
''' Holds one shared structure and turns three text fields into one number by zero-padding each
''' field to a fixed width and joining them. DimInit must run before YuMo is used, because the array
''' stays unallocated until Initialize sizes it.
''' </summary>
Module ModuleWa

    ''' <summary>
    ''' Module-level, so every caller shares this single instance.
    ''' </summary>
    Public Mwsk As MWaSyaKan

    Public Structure MWaSyaKan
        Public abc As Boolean
        Public YuMo() As Int16
        Public Cnt As Int16

        Public Sub Initialize()
            ' ReDim with upper bound 5 gives six zero-filled elements, indices 0 to 5.
            ReDim YuMo(5)
        End Sub
    End Structure

    Public Sub DimInit()
        Mwsk.Initialize()
    End Sub
    ''' <summary>
    ''' Left-pads to k digits; longer text and k outside 1 to 3 pass through unchanged.
    ''' </summary>
    Private Function SuuText(ByVal t As String, ByVal k As Int16) As String
        Select Case k
            Case 1
                If Len(t) < 1 Then t = "0"
            Case 2
                Select Case Len(t)
                    Case 0
                        t = "00"
                    Case 1
                        t = "0" + t
                End Select
            Case 3
                Select Case Len(t)
                    Case 0
                        t = "000"
                    Case 1
                        t = "00" + t
                    Case 2
                        t = "0" + t
                End Select
        End Select
        Return t
    End Function

    ''' <summary>
    ''' "12", "3", "" with k 3, 2, 1 join to "012030", returning 12030.
    ''' </summary>
    Public Function SuuHen(ByVal t1 As String, ByVal t2 As String, ByVal t3 As String, ByVal k1 As Int16, ByVal k2 As Int16, ByVal k3 As Int16) As Double
        t1 = SuuText(t1, k1)
        t2 = SuuText(t2, k2)
        t3 = SuuText(t3, k3)
        ' CDbl parses the joined text, so leading zeros from t1 vanish. Non-digit text makes the
        ' conversion throw.
        Return CDbl(t1 + t2 + t3)
    End Function

End Module
