' Names three assembly-internal states, 0 through 2; the zero-valued first member is the default.
Namespace App.Ui
Friend Enum ThreeStateSetD
    ThreeStateSetDFirst = 0
    ThreeStateSetDSecond = 1
    ThreeStateSetDThird = 2
End Enum
End Namespace
