' Stand-in for the report library's COM type library grproLib, which can't be had here (no COM).
' Only the type that Utility names; nothing calls a member of it.
Namespace grproLib
    Public Interface IGRField
    End Interface
End Namespace
