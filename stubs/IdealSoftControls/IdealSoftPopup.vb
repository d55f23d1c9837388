' Stand-in for the maker's IdealSoftControls library, which can't be had here: the popup window
' that the help screens are built on, with no members of its own, since the project calls none.
Public Class IdealSoftPopup
    Inherits System.Windows.Window
End Class
