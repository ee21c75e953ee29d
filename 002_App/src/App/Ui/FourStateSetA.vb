' Names four assembly-internal states, 0 through 3; the zero-valued first member is the default.
Namespace App.Ui
Friend Enum FourStateSetA
    FourStateSetAFirst = 0
    FourStateSetASecond = 1
    FourStateSetAThird = 2
    FourStateSetAFourth = 3
End Enum
End Namespace
