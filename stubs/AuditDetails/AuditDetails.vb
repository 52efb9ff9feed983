' Stand-in for the external "GalreRenAuditDetails.exe", the return-details updater that the Ack
' Details window starts with the year. The real one reads the filed returns from the e-filing
' portal into AuditReturnFile; the portal is not reached here, so it updates nothing and says so.
Module AuditDetails

    Sub Main(ByVal args() As String)
        MsgBox("The e-filing portal cannot be reached: no return details were updated for " & Join(args, " ") & ".", _
               MsgBoxStyle.Information, "Audit Details")
    End Sub
End Module
