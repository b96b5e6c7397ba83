' eDMakeData: build-time helper of data.targets (not shipped). Makes the halves dradaRio.eDB.1 and
' dradaRio.eDB.2 from the plain dradaRio.eDB exactly as dradaRioSplitDataBase does: the whole file
' encrypted by eDCrypt with the program's password, then its first and second half.
' Usage: mono eDMakeData.exe dradaRio.eDB dradaRio.eDB.1 dradaRio.eDB.2
Imports System.IO

Module eDMakeData
    Sub Main(ByVal eDArgs As String())
        Dim eDTempFile As String = eDArgs(1) & ".eD"
        Dim eDEnCryptDecrypt As New eDCrypt.eDCrypt
        eDEnCryptDecrypt.eDEncryptFile(eDArgs(0), eDTempFile, "<ENCRYPTION-PASSWORD>")
        Dim eDBytes As Byte() = File.ReadAllBytes(eDTempFile)
        Dim eDHalf As Integer = CInt(Convert.ToInt64(eDBytes.Length / 2))
        Using eDPart As New FileStream(eDArgs(1), FileMode.Create)
            eDPart.Write(eDBytes, 0, eDHalf)
        End Using
        Using eDPart As New FileStream(eDArgs(2), FileMode.Create)
            eDPart.Write(eDBytes, eDHalf, eDHalf)
        End Using
        File.Delete(eDTempFile)
    End Sub
End Module
