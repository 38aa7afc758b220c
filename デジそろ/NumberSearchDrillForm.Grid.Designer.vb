Partial Class NumberSearchDrillForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AnswerLabel37 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel36 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel35 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel34 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel33 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel32 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel31 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents SpareLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel49 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel48 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel47 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel46 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel45 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel44 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel43 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel42 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel41 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents SpareLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel59 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel58 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel57 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel56 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel55 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel54 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel53 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel52 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel51 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents SpareLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel69 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel68 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel67 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel66 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel65 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel64 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel63 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel62 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel61 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents SpareLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel79 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel78 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel77 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel76 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel75 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel74 As GrapeCity.Win.Buttons.GcLabel
End Class
