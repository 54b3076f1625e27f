Imports System.Data.Common
Imports System.Xml
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4POPrint

    ''' <summary>Reads a PO's header and lines as XML for the print, and spells out amounts.</summary>
    Public Class POPrintHelper

        ''' <summary>The ssp_POCopyHeaderXML result, its totals in the format Point, or the error text.</summary>
        Public Shared Function GetPOCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Point As String) As String
            Return GetPOCopy4Print(Con, "ssp_POCopyHeaderXML", Params, Point, "TotalQty", "SubTotal", "TotalAmount")
        End Function

        ''' <summary>The ssp_POCopyDetailXML result, its amounts in the format Point, or the error text.</summary>
        Public Shared Function GetPOCopyDetail4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Point As String) As String
            Return GetPOCopy4Print(Con, "ssp_POCopyDetailXML", Params, Point, "MRP", "PurchasePrice", "LandingRate", "StockOrdered", "NetAmount")
        End Function

        Private Shared Function GetPOCopy4Print(ByVal Con As DbConnection, ByVal ProcName As String, ByVal Params As Hashtable, ByVal Point As String, ByVal ParamArray Amounts() As String) As String
            Try
                Dim Xml As String
                Using Cmd As DbCommand = Helper.CreateCommand(Con, ProcName, True, Params)
                    Xml = Convert.ToString(Cmd.ExecuteScalar())
                End Using
                ' A result that is not XML is the procedure's own message and is returned as it is.
                If Not Xml.StartsWith("<") Then Return Xml
                Dim Doc As New XmlDocument()
                Doc.LoadXml(Xml)
                For Each Row As XmlElement In Doc.DocumentElement.ChildNodes
                    For Each Name As String In Amounts
                        If Row.HasAttribute(Name) AndAlso IsNumeric(Row.GetAttribute(Name)) Then
                            Row.SetAttribute(Name, Format(Val(Row.GetAttribute(Name)), Point))
                        End If
                    Next
                Next
                Return Doc.OuterXml
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        Private Shared ReadOnly Units() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>
        ''' The amount in words, in rupees and paise with Indian grouping, e.g. 125050.75 gives
        ''' "Rupees One Lakh Twenty Five Thousand Fifty and Seventy Five Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal Amount As Object) As String
            Dim Value As Decimal = Math.Round(Math.Abs(CDec(Amount)), 2, MidpointRounding.AwayFromZero)
            Dim Rupees As Long = CLng(Math.Truncate(Value))
            Dim Paise As Integer = CInt((Value - Rupees) * 100)
            Dim Words As String = "Rupees " & If(Rupees = 0, "Zero", InWords(Rupees))
            If Paise > 0 Then Words &= " and " & InWords(Paise) & " Paise"
            Return Words & " Only"
        End Function

        ''' <summary>A whole number in words: crore, lakh, thousand and hundred, each below the next.</summary>
        Private Shared Function InWords(ByVal Number As Long) As String
            Dim Parts As New List(Of String)
            If Number >= 10000000 Then
                Parts.Add(InWords(Number \ 10000000) & " Crore")
                Number = Number Mod 10000000
            End If
            For Each Group As KeyValuePair(Of Long, String) In {New KeyValuePair(Of Long, String)(100000, "Lakh"),
                                                                New KeyValuePair(Of Long, String)(1000, "Thousand"),
                                                                New KeyValuePair(Of Long, String)(100, "Hundred")}
                If Number >= Group.Key Then
                    Parts.Add(InWords(Number \ Group.Key) & " " & Group.Value)
                    Number = Number Mod Group.Key
                End If
            Next
            If Number >= 20 Then
                Parts.Add((Tens(CInt(Number \ 10)) & " " & Units(CInt(Number Mod 10))).Trim())
            ElseIf Number > 0 Then
                Parts.Add(Units(CInt(Number)))
            End If
            Return String.Join(" ", Parts)
        End Function

    End Class

End Namespace
