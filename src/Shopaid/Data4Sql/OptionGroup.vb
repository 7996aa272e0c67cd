Imports System.Data.Common
Imports System.Xml.Linq
Imports Fennoren.Web.Help

Namespace Shopaid.Data4Sql
    ''' <summary>
    ''' One option group, picked by a filter such as "OptionGroupDescription = 'Bill'", with the
    ''' parameters that each store sets in it.
    ''' </summary>
    Public Class OptionGroup
        Private Con As DbConnection
        Private Group_Id As Integer
        Private Group_Description As String

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Me.Con = Con
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = "SELECT OptionGroupId, OptionGroupDescription FROM OptionGroup WHERE " & Filter
            Using rdr As DbDataReader = Cmd.ExecuteReader
                rdr.Read()
                Group_Id = rdr("OptionGroupId")
                Group_Description = rdr("OptionGroupDescription")
            End Using
        End Sub

        ''' <summary>
        ''' The store's parameters of the group, as
        ''' &lt;BillOptions&gt;&lt;Parameter ParameterKey="…" ParameterValue="…"/&gt;…&lt;/BillOptions&gt;
        ''' for the group "Bill".
        ''' </summary>
        Public Function GetOptionParametersXML(ByVal StoreCode As Integer) As String
            Dim Cmd As DbCommand = Helper.CreateCommand(Con, "SELECT ParameterKey, ParameterValue FROM OptionParameter WHERE OptionGroupId = @GroupId AND StoreCode = @StoreCode", New Hashtable From {{"GroupId", Group_Id}, {"StoreCode", StoreCode}})
            Dim Options As New XElement(Group_Description & "Options")
            Using rdr As DbDataReader = Cmd.ExecuteReader
                While rdr.Read()
                    Options.Add(New XElement("Parameter", New XAttribute("ParameterKey", rdr("ParameterKey")), New XAttribute("ParameterValue", rdr("ParameterValue"))))
                End While
            End Using
            Return Options.ToString
        End Function
    End Class
End Namespace
