''' <summary>
''' One LogConfig for all tests, writing to a file in the temp folder.
''' </summary>
Public Module TestLog
    Public ReadOnly Config As New LogConfig(Path.Combine(Path.GetTempPath(), "selvirex-tests", "tests.log"))
End Module
