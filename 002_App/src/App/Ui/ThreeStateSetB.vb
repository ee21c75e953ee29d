' Names three assembly-internal states, 0 through 2; the zero-valued first member is the default.
Namespace App.Ui
Friend Enum ThreeStateSetB
    ThreeStateSetBFirst = 0
    ThreeStateSetBSecond = 1
    ThreeStateSetBThird = 2
End Enum
End Namespace
