' Stand-in for the mshtml interop assembly (Microsoft.mshtml), which no registry serves: only the
' members KyoteiVote6 calls. As in the interop assembly, the document and its elements are interfaces
' that a browser engine implements; Mono's WebBrowser has none, so nothing here implements them.
Namespace mshtml
    Public Structure tagPOINT
        Public x As Integer
        Public y As Integer
    End Structure

    Public Interface HTMLInputElement
        Property value As String
        Sub focus()
    End Interface

    Public Interface HTMLDocument
        Function getElementById(ByVal v As String) As Object
    End Interface
End Namespace
