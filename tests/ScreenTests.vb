' Reads the built library as metadata: WPF can't be loaded here.
Public Class ScreenTests
    ''' <summary>
    ''' Each case names a type in the S9_Recursos namespace and its expected base type, plus a
    ''' property and its expected type; passing Nothing for the property skips that check.
    ''' </summary>
    <Theory>
    <InlineData("Ajuda_Estoque_Busca_Simples_Templates", "IdealSoftControls.IdealSoftPopup", Nothing, Nothing)>
    <InlineData("Busca_Sem_Resultados", "System.Windows.Controls.UserControl", Nothing, Nothing)>
    <InlineData("PostIt_CTP", "System.Windows.Controls.UserControl", "PostIT", "System.Windows.Controls.ContentControl")>
    Public Sub Screen_is_built_from_its_markup(screen As String, baseType As String, member As String, memberType As String)
        Using pe As New PEReader(File.OpenRead(Path.Combine(AppContext.BaseDirectory, "S9Recursos.dll")))
            Dim md = pe.GetMetadataReader()
            ' Single fails the test if the screen type is missing or defined twice.
            Dim type = md.TypeDefinitions.Select(AddressOf md.GetTypeDefinition).Single(Function(t) md.GetString(t.Namespace) = "S9_Recursos" AndAlso md.GetString(t.Name) = screen)
            Assert.Equal(baseType, FullName(md, type.BaseType))

            ' The constructor loads the compiled markup through InitializeComponent.
            Dim methods = type.GetMethods().ToDictionary(Function(h) md.GetString(md.GetMethodDefinition(h).Name))
            Dim constructor = pe.GetMethodBody(md.GetMethodDefinition(methods(".ctor")).RelativeVirtualAddress).GetILBytes()
            ' A metadata token is four bytes, written little-endian here; comparing hex strings
            ' finds those bytes anywhere in the constructor's IL, which an instruction referencing
            ' InitializeComponent would contain.
            Dim token = BitConverter.GetBytes(MetadataTokens.GetToken(methods("InitializeComponent")))
            Assert.Contains(BitConverter.ToString(token), BitConverter.ToString(constructor))

            Dim resource = md.ManifestResources.Select(AddressOf md.GetManifestResource).Single(Function(r) md.GetString(r.Name) = "S9Recursos.g.resources")
            Dim directory = pe.PEHeaders.CorHeader.ResourcesDirectory
            ' A managed resource sits at the resources directory plus its own offset and starts
            ' with an Int32 length, read first to take exactly its bytes.
            Dim data = pe.GetSectionData(directory.RelativeVirtualAddress + CInt(resource.Offset)).GetReader()
            Using markup As New ResourceReader(New MemoryStream(data.ReadBytes(data.ReadInt32())))
                ' Compiled markup is keyed by lowercase name ending in .baml, for example
                ' "busca_sem_resultados.baml", expected at the root of the resource set.
                Assert.Contains(screen.ToLowerInvariant() & ".baml", markup.Cast(Of DictionaryEntry).Select(Function(e) CStr(e.Key)))
            End Using

            If member IsNot Nothing Then
                Dim signature = md.GetBlobReader(type.GetProperties().Select(AddressOf md.GetPropertyDefinition).Single(Function(p) md.GetString(p.Name) = member).Signature)
                ' Skips the header, the parameter count and the CLASS or VALUETYPE code, so the
                ' next read is the property's type.
                signature.ReadSignatureHeader() : signature.ReadCompressedInteger() : signature.ReadSignatureTypeCode()
                Assert.Equal(memberType, FullName(md, signature.ReadTypeHandle()))
            End If
        End Using
    End Sub

    Private Shared Function FullName(md As MetadataReader, handle As EntityHandle) As String
        ' The cast accepts only type references, meaning types from other assemblies.
        Dim reference = md.GetTypeReference(CType(handle, TypeReferenceHandle))
        Return md.GetString(reference.Namespace) & "." & md.GetString(reference.Name)
    End Function
End Class
