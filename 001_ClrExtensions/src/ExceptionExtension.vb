Imports System.Data.SqlClient
Imports System.Text

Public Module ExceptionExtension

    ''' <summary>
    ''' The exception and each of its inner exceptions in full: type, message, source, data, the errors of a SqlException and the stack trace
    ''' </summary>
    <Extension()>
    Public Function ToStringDetailed(ByVal exception As Exception) As String
        Dim result As New StringBuilder
        Dim current = exception
        Do While current IsNot Nothing
            If current IsNot exception Then result.AppendLine("--- Inner exception ---")
            result.AppendLine(current.GetType.FullName & ": " & current.Message)
            If current.Source IsNot Nothing Then result.AppendLine("Source: " & current.Source)
            For Each entry As DictionaryEntry In current.Data
                result.AppendLine(String.Format("Data: {0} = {1}", entry.Key, entry.Value))
            Next
            If TypeOf current Is SqlException Then result.Append(SqlExceptionDetails(DirectCast(current, SqlException)))
            If current.StackTrace IsNot Nothing Then result.AppendLine(current.StackTrace)
            current = current.InnerException
        Loop
        Return result.ToString
    End Function

    ''' <summary>
    ''' Each SqlError of the exception on a line of its own
    ''' </summary>
    <Extension()>
    Public Function SqlExceptionDetails(ByVal sqlException As SqlException) As String
        Dim result As New StringBuilder
        For i = 0 To sqlException.Errors.Count - 1
            Dim [error] = sqlException.Errors(i)
            result.AppendFormat("Error {0}: number {1}, severity {2}, state {3}, server {4}, procedure {5}, line {6}: {7}", _
                i + 1, [error].Number, [error].Class, [error].State, [error].Server, [error].Procedure, [error].LineNumber, [error].Message)
            result.AppendLine()
        Next
        Return result.ToString
    End Function

End Module
