' Stand-in for the Visual Basic PowerPacks shapes, which no package registry serves. It holds
' only the types that ResistorValuesform declares; the dialog draws none of its lines.

Public Class LineShape
End Class

Public Class OvalShape
End Class

Public Class ShapeContainer
End Class
