' Names three assembly-internal states, 0 through 2; the zero-valued first member is the default.
Namespace App.Ui
Friend Enum ThreeStateSetE
    ThreeStateSetEFirst = 0
    ThreeStateSetESecond = 1
    ThreeStateSetEThird = 2
End Enum
End Namespace
