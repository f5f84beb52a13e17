' Declares an empty public class with the GrapeCity MultiRow namespace imported.
Imports GrapeCity.Win.MultiRow

Public Class tmpShiireMeisaiHeader1

End Class
