''' <summary>
''' The web services the program calls, given to criar_obj_web as its timeout in minutes; the
''' main service (Pricipal) takes the default, 0, which criar_obj_web turns into two minutes.
''' </summary>
Public Enum enum_web
    Pricipal = 0
End Enum
