''' <summary>
''' For controls that need a start-up step. Init takes no arguments and returns nothing.
''' </summary>
Public Interface ILoadInitble
    ''' <summary>
    ''' 開始時の初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Sub Init()


End Interface
