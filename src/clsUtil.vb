Imports System.Windows.Forms
Imports System.Xml

Public Class clsUtil


    ''' <summary>
    ''' Mirrors the XML children into tree nodes recursively, taking each tree node's text from the
    ''' element name. The new child is fetched by position i, so inTreeNode should start with no
    ''' child nodes.
    ''' </summary>
    Private Sub AddNode(ByRef inXmlNode As XmlNode, ByRef inTreeNode As TreeNode)
        If inXmlNode.HasChildNodes Then
            Dim nodeList As XmlNodeList = inXmlNode.ChildNodes
            Dim xNode As XmlNode
            For i As Integer = 0 To nodeList.Count - 1
                xNode = inXmlNode.ChildNodes(i)
                inTreeNode.Nodes.Add(New TreeNode(xNode.Name))
                Dim tNode As TreeNode = inTreeNode.Nodes(i)
                AddNode(xNode, tNode)
            Next
        Else
            ' A leaf's text is replaced by its trimmed markup, so a text node shows its content
            ' and an empty element shows its own tag.
            inTreeNode.Text = inXmlNode.OuterXml.Trim
        End If
    End Sub

    ''' <summary>
    ''' Returns one line per element: the name, then its attribute names in braces, then its element
    ''' children in angle brackets, indented six spaces per level. For example, &lt;root
    ''' id="1"&gt;&lt;a/&gt;text&lt;/root&gt; gives "root {id} &lt; a &gt;" and then "      a {}".
    ''' Any non-element node gives an empty string.
    ''' </summary>
    Public Shared Function GetXmlTreeStructure(ByRef inXmlNode As XmlNode, ByVal Indent As Integer) As String
        Dim result As New System.Text.StringBuilder

        If inXmlNode.NodeType = XmlNodeType.Element Then
            result.AppendFormat("{1}{0} {{", inXmlNode.LocalName, Space(6 * Indent))

            If Not inXmlNode.Attributes Is Nothing Then
                For i = 0 To inXmlNode.Attributes.Count - 1
                    Dim Attrib As XmlAttribute = inXmlNode.Attributes(i)
                    result.Append(String.Format("{0}", Attrib.LocalName))
                    If i <> inXmlNode.Attributes.Count - 1 Then
                        result.Append(", ")
                    End If
                Next
            End If
            result.Append("}")

            If inXmlNode.HasChildNodes Then
                ' Tracks whether a comma is needed, so only element children are separated.
                Dim FirstItem As Boolean = False
                result.Append(" <")
                For i = 0 To inXmlNode.ChildNodes.Count - 1
                    Dim ChildNode As XmlNode = inXmlNode.ChildNodes(i)
                    If ChildNode.NodeType = XmlNodeType.Element Then
                        If Not FirstItem Then
                            FirstItem = True
                        Else
                            result.Append(", ")
                        End If

                        result.Append(String.Format(" {0}", ChildNode.LocalName))
                    End If
                Next
                result.AppendLine(" >")
                For i = 0 To inXmlNode.ChildNodes.Count - 1
                    Dim ChildNode As XmlNode = inXmlNode.ChildNodes(i)
                    If ChildNode.NodeType = XmlNodeType.Element Then
                        ' Each child's text already ends in a newline, so AppendLine adds a blank
                        ' line that is removed below.
                        result.AppendLine(GetXmlTreeStructure(ChildNode, Indent + 1))
                    End If
                Next

            Else
                result.AppendLine()
            End If
        End If
        ' Element children with no element among them leave " < >", which becomes "<>".
        result.Replace("< >", "<>")
        result.Replace(Environment.NewLine & Environment.NewLine, Environment.NewLine)

        Return result.ToString
    End Function

End Class
