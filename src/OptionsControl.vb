' Declares a public OptionsControl class with no members of its own, importing MetroFramework.
Imports MetroFramework

Public Class OptionsControl

End Class
