' Stand-in for the maker's H2.Classes.ViewModel.Ctrl_T_ItiranhyoList_RenrakuVM (not to be had): the
' DataContext of two panels of ItiranhyoListView_KO.xaml; nothing there binds to a member of it.

Namespace H2.Classes.ViewModel
    Public Class Ctrl_T_ItiranhyoList_RenrakuVM
    End Class
End Namespace
