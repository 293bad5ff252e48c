Imports GarbeRio.Xml
Imports Xunit

Public Class STXmlReaderTests
    ''' <summary>
    ''' Two pai elements hold three tag elements in all; only the first tag has attributes (a and
    ''' b), and vazio is empty.
    ''' </summary>
    Const Xml As String = "<r><pai><tag a=""1"" b=""2"">x</tag><tag>y</tag><vazio/></pai><pai><tag>z</tag></pai></r>"

    <Fact>
    Public Sub ReadsTheSameXmlFromAFileAndFromAString()
        Dim arquivo As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(arquivo, Xml)
        Try
            ' The second constructor argument picks whether the first is a file path (True) or XML
            ' text (False), and both readers must give the same counts.
            For Each x As STXmlReader In {New STXmlReader(arquivo, True), New STXmlReader(Xml, False)}
                Assert.Equal(2, x.getCountTagPai("pai"))
                Assert.Equal(3, x.getCountTagPai("tag"))
                Assert.Equal(0, x.getCountTagPai("nada"))
            Next
        Finally
            ' Runs even when an assertion fails, so the temporary file is always removed.
            IO.File.Delete(arquivo)
        End Try
    End Sub

    <Fact>
    Public Sub ConteudoTagFindsByParentOrByPositionAndFallsBack()
        Dim x As New STXmlReader(Xml, False)
        ' Under a parent, the last direct child of that name wins.
        Assert.Equal("y", x.getConteudoTag("pai", "tag", 0))
        Assert.Equal("z", x.getConteudoTag("pai", "tag", 1))
        ' Without a parent, the position counts every tag of that name in the document.
        Assert.Equal("x", x.getConteudoTag("", "tag", 0))
        ' Document order is x, y, z, so position 2 is z.
        Assert.Equal("z", x.getConteudoTag("", "tag", 2))
        ' The default replaces empty content but is ignored when content exists.
        Assert.Equal("padrao", x.getConteudoTag("pai", "vazio", 0, "padrao"))
        Assert.Equal("y", x.getConteudoTag("pai", "tag", 0, "padrao"))
        ' A missing tag name or an out-of-range index yields an empty string.
        Assert.Equal("", x.getConteudoTag("pai", "nada", 0))
        Assert.Equal("", x.getConteudoTag("pai", "tag", 5))
        Assert.Equal("", x.getConteudoTag("", "tag", 3))
    End Sub

    <Fact>
    Public Sub AtributoTagReadsByIndexAndThrowsPastTheEnd()
        Dim x As New STXmlReader(Xml, False)
        ' Attribute index 1 of the first tag is b; index 2 is past its two attributes.
        Assert.Equal("2", x.getAtributoTag("", "tag", 0, 1))
        Assert.Throws(Of Exception)(Function() x.getAtributoTag("", "tag", 0, 2))
        Assert.Throws(Of Exception)(Function() x.getAtributoTag("pai", "nada", 0, 0))
        Assert.Equal("<tag>z</tag>", x.getSubXml("pai", 1))
        Assert.Throws(Of Exception)(Function() x.getSubXml("nada", 0))
    End Sub

    <Fact>
    Public Sub StringXmlKeepsEscapedBracketsReadsEntitiesAndRejectsBadXml()
        Dim x As New STXmlReader("<r><t>a &lt;b&gt; &amp; &quot;c&quot; &apos;d&apos; &#38; &#x26; M&A</t></r>", False)
        ' The expected text keeps lt and gt escaped while the other entities and character
        ' references are decoded.
        Assert.Equal("a &lt;b&gt; & ""c"" 'd' & & MeA", x.getConteudoTag("", "t", 0))
        ' The unclosed t element makes the constructor itself throw.
        Dim ex As Exception = Assert.Throws(Of Exception)(Function() New STXmlReader("<r><t></r>", False))
        Assert.Contains("Erro na abertura", ex.Message)
        Assert.Throws(Of Exception)(Function() New STXmlReader(IO.Path.Combine(IO.Path.GetTempPath(), "nao-existe.xml"), True))
    End Sub
End Class
