' Names two assembly-internal states, 0 and 1; the zero-valued first member is the default.
Namespace App.Ui
Friend Enum TwoStateSetA
    TwoStateSetAFirst = 0
    TwoStateSetASecond = 1
End Enum
End Namespace
