' Stand-in for WMI, which is part of Windows and can't be had here. Compiled into the program off
' Windows only (see src/alleRix.vbproj), where its GetObject takes precedence over
' Microsoft.VisualBasic's for Lookup.vb's calls. The instances come from wmi.txt beside the
' program, one a line: ClassName|Property=value|Property=value...
Module Wmi
    Public Function GetObject(PathName As String) As Object
        Return New WmiService()
    End Function

    Public Class WmiService
        ' Returns one object for each instance of the class named after "from" in the WQL text.
        Public Function ExecQuery(query As String) As Object
            Dim className = query.Substring(query.ToLower().IndexOf(" from ") + 6).Trim().Split(" "c)(0)
            Dim instances As New List(Of Object)
            For Each line In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wmi.txt"))
                Dim fields = line.Split("|"c)
                If String.Equals(fields(0), className, StringComparison.OrdinalIgnoreCase) Then
                    Dim instance As IDictionary(Of String, Object) = New Dynamic.ExpandoObject()
                    For Each field In fields.Skip(1)
                        Dim pair = field.Split(New Char() {"="c}, 2)
                        instance(pair(0)) = pair(1)
                    Next
                    instances.Add(instance)
                End If
            Next
            Return instances
        End Function
    End Class
End Module
