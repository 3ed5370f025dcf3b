''' <summary>
''' Reads manifest resources of the running assembly by short name, and loads embedded DLLs for an
''' assembly-resolve handler. Full names are built from the FMain namespace with underscores turned
''' into spaces, plus a dot.
''' </summary>
Friend NotInheritable Class EmbeddedResources
	Private Sub New()
	End Sub
	Friend Shared Function GetResourceNames() As String()
		Dim runningAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
		Dim ns As String = Replace(GetType(BriteRen.FMain).Namespace, "_", " ",,,CompareMethod.Binary)

		Dim assemblyNames As String() = runningAssembly.GetManifestResourceNames()
		Dim finalNames As New List(Of String)()
		For Each name As String In assemblyNames
			' Replace strips the prefix wherever it occurs in the name, not only at the start.
			finalNames.Add(name.Replace(ns + ".", String.Empty))
		Next
		Return finalNames.ToArray()
	End Function
	Friend Shared Function ReadResourceText(name As String) As String
		' The reader disposes the resource stream when the Using block ends.
		Using reader As New System.IO.StreamReader(GetResourceStream(name))
			Return reader.ReadToEnd()
		End Using
	End Function
	Friend Shared Function GetResourceStream(name As String) As IO.Stream
		Dim runningAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
		Dim ns As String = Replace(GetType(BriteRen.FMain).Namespace, "_", " ",,,CompareMethod.Binary)
		' GetManifestResourceStream returns Nothing when no resource has this full name.
		Return runningAssembly.GetManifestResourceStream(ns + "." + name)
	End Function
	Friend Shared Function LoadEmbeddedAssembly(sender As Object, args As System.ResolveEventArgs) As System.Reflection.Assembly
		Using input As IO.Stream = GetResourceStream((New System.Reflection.AssemblyName(args.Name)).Name + ".dll")
			If input Is Nothing Then
				Throw New ApplicationException("Could not load file " + (New System.Reflection.AssemblyName(args.Name)).Name + ".dll")
			End If

			' The array is sized to the whole stream, so CInt limits a DLL to Integer range.
			Dim data As Byte() = New Byte(CInt(input.Length - 1)) {}

			input.Read(data, 0, data.Length)

			Return System.Reflection.Assembly.Load(data)
		End Using
	End Function
End Class
