Module mdlStrings

    ''' <summary>
    ''' The tool's string table. Entry 16 is the title that the tool's message boxes carry.
    ''' </summary>
    Public Function TLVStrings(ByVal index As Short) As String
        Select Case index
            Case 16
                TLVStrings = "TOLINE Ethernet・FL-net"
            Case Else
                TLVStrings = ""
        End Select
    End Function

End Module
