''' <summary>
''' Reads files embedded in the running assembly, naming each resource as the assembly name with
''' spaces turned to underscores, a dot, then the file name.
''' </summary>
Friend Class APP
	Private Shared m_Assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
	Private Shared m_AssemblyPath As String = m_Assembly.GetName().Name.Replace(" ", "_")

	Public Shared Function GetResource(ByVal FileName As String) As System.IO.Stream
		Return m_Assembly.GetManifestResourceStream(m_AssemblyPath & "." & FileName)
	End Function
End Class
