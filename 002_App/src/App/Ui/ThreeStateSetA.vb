' Names three assembly-internal states, 0 through 2; the zero-valued first member is the default.
Namespace App.Ui
Friend Enum ThreeStateSetA
    ThreeStateSetAFirst = 0
    ThreeStateSetASecond = 1
    ThreeStateSetAThird = 2
End Enum
End Namespace
