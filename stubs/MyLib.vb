' Stand-in for the shared library MyLib, which can't be had here: the members of MyLib.Tool that
' the form calls (settings file reading and tolerant number conversion).
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization

Namespace MyLib

    Public Class Tool

        ''' <summary>Reads an XML file into data with the XmlSerializer. 0: read; -1: missing or unreadable.</summary>
        Public Shared Function GetXmlFile(Of T)(ByVal strPath As String, ByRef data As T, ByVal strEncoding As String) As Integer
            Try
                Using reader As New StreamReader(strPath, Encoding.GetEncoding(strEncoding))
                    data = DirectCast(New XmlSerializer(GetType(T)).Deserialize(reader), T)
                End Using
                Return 0
            Catch ex As Exception
                Return -1
            End Try
        End Function

        ''' <summary>Drops the characters of strTrim from the text and converts it; 0 when it is not a number.</summary>
        Public Shared Function TrimCLng(ByVal strText As String, ByVal strTrim As String) As Long
            Dim value As Long
            Long.TryParse(Strip(strText, strTrim), value)
            Return value
        End Function

        Public Shared Function TrimCInt(ByVal strText As String, ByVal strTrim As String) As Integer
            Dim value As Integer
            Integer.TryParse(Strip(strText, strTrim), value)
            Return value
        End Function

        Private Shared Function Strip(ByVal strText As String, ByVal strTrim As String) As String
            Dim sb As New StringBuilder
            For Each c As Char In If(strText, "")
                If strTrim.IndexOf(c) < 0 Then sb.Append(c)
            Next
            Return sb.ToString
        End Function

    End Class

End Namespace
