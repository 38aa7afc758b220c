' Stands in for the GrapeCity InputMan / Buttons controls for this project: the text alignments.
Namespace GrapeCity.Win.Common

    Public Enum TextHAlign
        Left = 1
        Near = 1
        Right = 2
        Far = 2
        Center = 3
    End Enum

    Public Enum TextVAlign
        Top = 1
        Middle = 2
        Center = 2
        Bottom = 3
        Far = 3
    End Enum

End Namespace
