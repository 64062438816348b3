' Stand-in for the string-protection runtime that the resource module (My/Resources) calls. The
' protected names are not to be had and are not decoded: the store hands each id back as its own
' digits (id 420 gives "420"), and the runtime's start-up has nothing to set up.
Namespace fSxStKlmqHyEdGRUYu
    Friend NotInheritable Class m4bpguG5abU260W8Ln
        Friend Shared Function iAGT7PZUW(ByVal id As Integer) As String
            Return id.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace

Namespace RuntimeProtection
    Friend NotInheritable Class Bootstrap
        Friend Shared Sub Initialize()
        End Sub
    End Class
End Namespace
