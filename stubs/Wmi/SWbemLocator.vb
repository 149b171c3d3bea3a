' Stands in for WMI's scripting locator (ProgId WbemScripting.SWbemLocator) and Windows' storage classes
' MSFT_PhysicalDisk and MSFT_Partition. A query "SELECT * FROM CLASS" answers the objects of that class
' in the device list named by the environment variable TWEAKSSD_DEVICES: one object a line, the class name
' first, then NAME=VALUE pairs, all separated by tabs; a NAME the class doesn't hold is passed over. A letter given for a number (DriveLetter=C) stands for its code.
Namespace WbemScripting
    <ProgId("WbemScripting.SWbemLocator")>
    Public Class SWbemLocator
        Public Function ConnectServer(Optional server As String = ".", Optional namespacePath As String = "") As SWbemServices
            Return New SWbemServices
        End Function
    End Class

    Public Class SWbemServices
        Public Function ExecQuery(query As String) As List(Of Object)
            Dim found As New List(Of Object)
            Dim className = Regex.Match(query, "FROM\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim list = Environment.GetEnvironmentVariable("TWEAKSSD_DEVICES")
            If String.IsNullOrEmpty(list) OrElse Not File.Exists(list) Then Return found
            For Each line In File.ReadAllLines(list)
                Dim fields = line.Split(ControlChars.Tab)
                If Not fields(0).Equals(className, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim instance = Activator.CreateInstance(GetType(SWbemServices).Assembly.GetType("WbemScripting." & className, True, True))
                For Each field In fields.Skip(1)
                    Dim pair = field.Split({"="c}, 2)
                    Dim target = instance.GetType().GetProperty(pair(0))
                    If target Is Nothing Then Continue For
                    Dim number As Integer
                    If target.PropertyType Is GetType(String) Then
                        target.SetValue(instance, pair(1))
                    ElseIf Integer.TryParse(pair(1), number) Then
                        target.SetValue(instance, number)
                    Else
                        target.SetValue(instance, AscW(pair(1)))
                    End If
                Next
                found.Add(instance)
            Next
            Return found
        End Function
    End Class

    Public Class MSFT_PhysicalDisk
        Public Property DeviceId As String
        Public Property FriendlyName As String
        Public Property MediaType As Integer
    End Class

    Public Class MSFT_Partition
        Public Property DiskNumber As Integer
        Public Property DriveLetter As Integer
    End Class
End Namespace
