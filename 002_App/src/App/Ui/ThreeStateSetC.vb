' Names three assembly-internal states, 0 through 2; the zero-valued first member is the default.
Namespace App.Ui
Friend Enum ThreeStateSetC
    ThreeStateSetCFirst = 0
    ThreeStateSetCSecond = 1
    ThreeStateSetCThird = 2
End Enum
End Namespace
