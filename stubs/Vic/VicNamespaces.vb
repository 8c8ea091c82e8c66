' Stand-in for the maker's library (Vic): written from its callers in this repository.
Namespace Vic
    Public Module VicPlaceholder
    End Module
End Namespace
