Namespace TankaTyosei
''' <summary>
''' ナビゲーション用のインターフェイス
''' </summary>
Public Interface INavigatable
    ''' <summary>
    ''' 前の設計書に移る
    ''' </summary>
    Sub NavigationLeft()
    ''' <summary>
    ''' 次の設計書に移る
    ''' </summary>
    Sub NavigationRight()
    ''' <summary>
    ''' 移動可能かどうか
    ''' </summary>
    ReadOnly Property CanNavigation As Boolean
    ''' <summary>
    ''' 次に進むことができるかどうか
    ''' </summary>
    ReadOnly Property CanNavigationRight As Boolean
    ''' <summary>
    ''' 前に戻ることができるかどうか
    ''' </summary>
    ReadOnly Property CanNavigationLeft As Boolean
End Interface
End Namespace
