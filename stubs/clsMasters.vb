' Stand-ins for the master-table class libraries clsSYSTM, clsSNAME, clsTANTO, clsTENPO and clsTAXMF,
' which can't be had here: the members that the form calls, reading the SYSTM and SNAME tables.
Imports Oracle.DataAccess.Client

Namespace clsSYSTM

    Public Class mclsSYSTM

        Public Structure Data
            Public mintKAISYA As Integer
            Public mstrNM As String
            Public mstrZIPCD As String
            Public mstrADDR1 As String
            Public mstrADDR2 As String
            Public mstrTEL As String
            Public mstrFAX As String
            Public mintHAJIME As Integer
            Public mintSIME As Integer
            Public mintSIDENGYO As Integer
        End Structure

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSYSTM(0) As Data

        Public Sub subシステム_Clear_All()
            mudtSYSTM = New Data(0) {}
        End Sub

        ''' <summary>Reads the company row of mudtSYSTM(0).mintKAISYA.</summary>
        Public Function fncシステム_get() As Boolean
            Dim cmd As New OracleCommand("select NM, ZIPCD, ADDR1, ADDR2, TEL, FAX, HAJIME, SIME, SIDENGYO from SYSTM where KAISYA = :k", mcnnMate)
            cmd.Parameters.Add("k", mudtSYSTM(0).mintKAISYA)
            Dim reader = cmd.ExecuteReader()
            Try
                If Not reader.Read() Then Return False
                With mudtSYSTM(0)
                    .mstrNM = reader("NM").ToString
                    .mstrZIPCD = reader("ZIPCD").ToString
                    .mstrADDR1 = reader("ADDR1").ToString
                    .mstrADDR2 = reader("ADDR2").ToString
                    .mstrTEL = reader("TEL").ToString
                    .mstrFAX = reader("FAX").ToString
                    .mintHAJIME = CInt(reader("HAJIME"))
                    .mintSIME = CInt(reader("SIME"))
                    .mintSIDENGYO = CInt(reader("SIDENGYO"))
                End With
                Return True
            Finally
                reader.Close()
            End Try
        End Function

    End Class

End Namespace

Namespace clsSNAME

    Public Class mclsSNAME

        Public Structure Data
            Public mintKAISYA As Integer
            Public mintMAIN As Integer
            Public mlngSUB As Long
            Public mdecVALUE1 As Decimal
        End Structure

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSNAME(0) As Data

        ''' <summary>Reads the SNAME row of mudtSNAME(0)'s KAISYA, MAIN and SUB.</summary>
        Public Function fncその他名_get() As Boolean
            Dim cmd As New OracleCommand("select VALUE1 from SNAME where KAISYA = :k and MAIN = :m and SUB = :s", mcnnMate)
            cmd.Parameters.Add("k", mudtSNAME(0).mintKAISYA)
            cmd.Parameters.Add("m", mudtSNAME(0).mintMAIN)
            cmd.Parameters.Add("s", mudtSNAME(0).mlngSUB)
            Dim reader = cmd.ExecuteReader()
            Try
                If Not reader.Read() Then Return False
                mudtSNAME(0).mdecVALUE1 = If(IsDBNull(reader("VALUE1")), 0D, CDec(reader("VALUE1")))
                Return True
            Finally
                reader.Close()
            End Try
        End Function

    End Class

End Namespace

Namespace clsTANTO
    Public Class mclsTANTO
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace

Namespace clsTENPO
    Public Class mclsTENPO
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace

Namespace clsTAXMF
    Public Class mclsTAXMF
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
