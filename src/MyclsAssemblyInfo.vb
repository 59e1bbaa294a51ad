Public Class MyclsAssemblyInfo
End Class
