' Declares the Form1 class with no members, importing the GrapeCity.Win.Editors namespace.
Imports GrapeCity.Win.Editors

Public Class Form1


End Class
