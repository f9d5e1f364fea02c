Imports System.IO
Imports System.IO.Packaging
Imports System.Security
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Xml
''' <summary>
''' Ký số file Office (Word, Excel: gói OOXML) bằng chứng thư số: chữ ký số của gói theo ECMA-376 phần 2
''' (_xmlsignatures/origin.sigs và sigN.xml), dựng bằng System.IO.Packaging và SignedXml.
''' </summary>
Module ElroRex_Sign
    ''' <summary>
    ''' DsigNs is the namespace of every signature element built here and, with "Object" appended,
    ''' the Type of the single SignedInfo reference.
    ''' </summary>
    Const DsigNs As String = "http://www.w3.org/2000/09/xmldsig#"
    Const MdssiNs As String = "http://schemas.openxmlformats.org/package/2006/digital-signature"
    Const RelsNs As String = "http://schemas.openxmlformats.org/package/2006/relationships"
    ''' <summary>
    ''' Relationship parts carry this content type; the part loop skips them because
    ''' AddRelationships digests them through the relationship transform instead.
    ''' </summary>
    Const RelsType As String = "application/vnd.openxmlformats-package.relationships+xml"
    Const OriginType As String = "http://schemas.openxmlformats.org/package/2006/relationships/digital-signature/origin"
    Const SigType As String = "http://schemas.openxmlformats.org/package/2006/relationships/digital-signature/signature"
    ''' <summary>
    ''' The origin and signature parts get content types that start with this string, so the
    ''' StartsWith test in the part loop leaves earlier signatures out of the manifest.
    ''' </summary>
    Const SigContent As String = "application/vnd.openxmlformats-package.digital-signature"

    ''' <summary>
    ''' Ký file FilePath; trả về False khi không có chứng thư hoặc ký không được.
    ''' </summary>
    Public Function SignOfficeDocument(ByVal FilePath As String, ByVal cert As X509Certificate2) As Boolean
        ' A missing certificate returns False before the file is opened.
        If cert Is Nothing Then Return False
        Try
            ' The package is written back when the Using block disposes it; any exception from
            ' opening, hashing, signing or saving is caught below and gives False.
            Using Pkg As Package = Package.Open(FilePath, FileMode.Open, FileAccess.ReadWrite)
                Dim Doc As New XmlDocument()
                Dim Manifest As XmlElement = Doc.CreateElement("Manifest", DsigNs)
                ' Mọi part và mọi quan hệ, trừ phần chữ ký, được ghi vào Manifest bằng mã băm
                AddRelationships(Manifest, "/_rels/.rels", Pkg.GetRelationships())
                ' Each part's reference URI is its part name plus "?ContentType=" and its type,
                ' and its digest is SHA-256 over the raw part bytes with no transform.
                For Each Part As PackagePart In Pkg.GetParts().ToList()
                    If Part.ContentType.StartsWith(SigContent) OrElse Part.ContentType = RelsType Then Continue For
                    Using S As Stream = Part.GetStream(FileMode.Open, FileAccess.Read)
                        AddReference(Manifest, Part.Uri.ToString() & "?ContentType=" & Part.ContentType, Nothing, New SHA256Managed().ComputeHash(S))
                    End Using
                    ' Each part's own relationships are added right after it; a part with none
                    ' adds nothing.
                    AddRelationships(Manifest, PackUriHelper.GetRelationshipPartUri(Part.Uri).ToString(), Part.GetRelationships())
                Next

                Dim Props As XmlElement = Doc.CreateElement("SignatureProperties", DsigNs)
                ' Target must match the Signature Id set below; the time is UTC, written with the
                ' invariant culture so digits and separators don't depend on the machine.
                Props.InnerXml = "<SignatureProperty xmlns=""" & DsigNs & """ Id=""idSignatureTime"" Target=""#idPackageSignature""><mdssi:SignatureTime xmlns:mdssi=""" & MdssiNs & """><mdssi:Format>YYYY-MM-DDThh:mm:ssTZD</mdssi:Format><mdssi:Value>" & DateTime.UtcNow.ToString("yyyy-MM-dd'T'HH:mm:ss'Z'", Globalization.CultureInfo.InvariantCulture) & "</mdssi:Value></mdssi:SignatureTime></SignatureProperty>"
                Dim ObjEl As XmlElement = Doc.CreateElement("Object", DsigNs)
                ObjEl.SetAttribute("Id", "idPackageObject")
                ObjEl.AppendChild(Manifest)
                ObjEl.AppendChild(Props)
                ' Wrapping the element in a DataObject lets SignedXml emit it inside Signature,
                ' where the "#idPackageObject" reference resolves.
                Dim Obj As New DataObject()
                Obj.LoadXml(ObjEl)

                Dim Sx As New SignedXml(Doc)
                Sx.Signature.Id = "idPackageSignature"
                ' A certificate without a private key leaves SigningKey empty, so ComputeSignature
                ' throws and the function returns False.
                Sx.SigningKey = cert.PrivateKey
                Sx.SignedInfo.SignatureMethod = SignedXml.XmlDsigRSASHA256Url
                Sx.AddObject(Obj)
                ' SignedInfo holds only this one reference; the package parts are covered
                ' indirectly through the Manifest digests inside the referenced Object.
                Dim Ref As New Reference("#idPackageObject")
                Ref.Type = DsigNs & "Object"
                Ref.DigestMethod = SignedXml.XmlDsigSHA256Url
                Sx.AddReference(Ref)
                Sx.KeyInfo = New KeyInfo()
                Sx.KeyInfo.AddClause(New KeyInfoX509Data(cert))
                Sx.ComputeSignature()

                ' Ghi chữ ký vào part mới và nối origin.sigs -> sigN.xml
                Dim OriginUri As New Uri("/_xmlsignatures/origin.sigs", UriKind.Relative)
                ' The origin part and its package relationship are made once; later signatures
                ' reuse them.
                If Not Pkg.PartExists(OriginUri) Then
                    Pkg.CreatePart(OriginUri, SigContent & "-origin")
                    Pkg.CreateRelationship(OriginUri, TargetMode.Internal, OriginType)
                End If
                ' Picks the first free number, e.g. with sig1.xml and sig2.xml present the new
                ' part is sig3.xml.
                Dim N As Integer = 1
                While Pkg.PartExists(New Uri("/_xmlsignatures/sig" & N & ".xml", UriKind.Relative))
                    N = N + 1
                End While
                Dim SigUri As New Uri("/_xmlsignatures/sig" & N & ".xml", UriKind.Relative)
                Dim SigPart As PackagePart = Pkg.CreatePart(SigUri, SigContent & "-xmlsignature+xml")
                Using S As Stream = SigPart.GetStream(FileMode.Create, FileAccess.Write)
                    Dim SigDoc As New XmlDocument()
                    ' Whitespace is kept so the saved Signature element matches the XML that was
                    ' signed.
                    SigDoc.PreserveWhitespace = True
                    SigDoc.AppendChild(SigDoc.ImportNode(Sx.GetXml(), True))
                    SigDoc.Save(S)
                End Using
                ' Links the origin part to the new signature part; without this relationship the
                ' signature part is not reachable from origin.sigs.
                Pkg.GetPart(OriginUri).CreateRelationship(SigUri, TargetMode.Internal, SigType)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' Quan hệ của một nguồn (trừ quan hệ origin) theo phép biến đổi Relationship Transform: sắp theo Id,
    ' chỉ giữ Id, Target, TargetMode, Type, rồi chuẩn hóa C14N.
    Private Sub AddRelationships(ByVal Manifest As XmlElement, ByVal RelsUri As String, ByVal Rels As PackageRelationshipCollection)
        ' Origin relationships are left out; ordinal sorting orders rId1, rId10, rId2, since "1"
        ' sorts before "2" character by character.
        Dim List = Rels.Where(Function(r) r.RelationshipType <> OriginType).OrderBy(Function(r) r.Id, StringComparer.Ordinal).ToList()
        ' A source with no relationships gets no Reference at all.
        If List.Count = 0 Then Exit Sub
        Dim Doc As XmlDocument = Manifest.OwnerDocument
        Dim Transforms As XmlElement = Doc.CreateElement("Transforms", DsigNs)
        Dim RelTransform As XmlElement = Doc.CreateElement("Transform", DsigNs)
        RelTransform.SetAttribute("Algorithm", "http://schemas.openxmlformats.org/package/2006/RelationshipTransform")
        Transforms.AppendChild(RelTransform)
        Dim Xml As New System.Text.StringBuilder("<Relationships xmlns=""" & RelsNs & """>")
        For Each R As PackageRelationship In List
            ' One RelationshipReference per kept Id records which relationships the transform
            ' selects.
            Dim RefEl As XmlElement = Doc.CreateElement("mdssi", "RelationshipReference", MdssiNs)
            RefEl.SetAttribute("SourceId", R.Id)
            RelTransform.AppendChild(RefEl)
            ' Only these four attributes are rebuilt, with values escaped; TargetMode is written
            ' as its enum name, Internal or External.
            Xml.Append("<Relationship Id=""" & SecurityElement.Escape(R.Id) & """ Target=""" & SecurityElement.Escape(R.TargetUri.OriginalString) & """ TargetMode=""" & R.TargetMode.ToString() & """ Type=""" & SecurityElement.Escape(R.RelationshipType) & """/>")
        Next
        Dim C14N As New XmlDsigC14NTransform()
        ' C14N follows the relationship transform in Transforms, matching how the digest below is
        ' computed: filter first, then canonicalize.
        Transforms.AppendChild(Doc.ImportNode(C14N.GetXml(), True))
        Dim Transformed As New XmlDocument()
        Transformed.LoadXml(Xml.Append("</Relationships>").ToString())
        C14N.LoadInput(Transformed)
        ' The digest is over the canonical bytes of the rebuilt Relationships element, not over
        ' the stored .rels part.
        Using S As Stream = CType(C14N.GetOutput(GetType(Stream)), Stream)
            AddReference(Manifest, RelsUri & "?ContentType=" & RelsType, Transforms, New SHA256Managed().ComputeHash(S))
        End Using
    End Sub

    Private Sub AddReference(ByVal Manifest As XmlElement, ByVal Uri As String, ByVal Transforms As XmlElement, ByVal Digest As Byte())
        Dim Doc As XmlDocument = Manifest.OwnerDocument
        Dim RefEl As XmlElement = Doc.CreateElement("Reference", DsigNs)
        RefEl.SetAttribute("URI", Uri)
        ' Part references pass Nothing and carry no Transforms element; relationship references
        ' carry both transforms.
        If Transforms IsNot Nothing Then RefEl.AppendChild(Transforms)
        Dim Method As XmlElement = Doc.CreateElement("DigestMethod", DsigNs)
        Method.SetAttribute("Algorithm", SignedXml.XmlDsigSHA256Url)
        RefEl.AppendChild(Method)
        ' AppendChild returns the new DigestValue element, so InnerText sets the Base64 digest on
        ' it.
        RefEl.AppendChild(Doc.CreateElement("DigestValue", DsigNs)).InnerText = Convert.ToBase64String(Digest)
        Manifest.AppendChild(RefEl)
    End Sub

End Module
