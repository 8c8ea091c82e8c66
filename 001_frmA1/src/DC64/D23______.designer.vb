Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC64
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D23工單組別進度")>  _
    Public Class D23工單組別進度
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        Private _工單編號 As String
        
        Private _工單組別 As Integer
        
        Private _磅數 As String
        
        Private _紙別名稱 As String
        
        Private _付印模數 As Decimal
        
        Private _印刷版號 As String
        
        Private _磅數背面 As String
        
        Private _紙別名稱背面 As String
        
        Private _進度裁紙來紙面紙 As Byte
        
        Private _進度裁紙來紙底紙 As Byte
        
        Private _刀模號 As String
        
        Private _凸版號 As String
        
        Private _燙版號 As String

        Private _進度印刷用紙S As System.Nullable(Of Char)
        
        Private _進度印刷用版S As System.Nullable(Of Char)
        
        Private _進度上光菲林S As System.Nullable(Of Char)
        
        Private _進度上光用版S As System.Nullable(Of Char)
        
        Private _進度軋盒刀模S As System.Nullable(Of Char)
        
        Private _進度燙金菲林S As System.Nullable(Of Char)
        
        Private _進度燙金用版S As System.Nullable(Of Char)
        
        Private _進度擊凸菲林S As System.Nullable(Of Char)
        
        Private _進度擊凸用版S As System.Nullable(Of Char)
        
        Private _進度裱紙坑紙S As System.Nullable(Of Char)
        
        Private _進度排程 As Integer
        
        Private _預交日期 As Date
        
        Private _印刷正數 As Integer
        
        Private _印刷校車 As Integer
        
        Private _加工放損 As Integer
        
        Private _生產規格 As String
        
        Private _數量放損 As String
        
        Private _印刷顏色 As String
        
        Private _串接製程 As String
        
        Private _A01 As String
        
        Private _A02 As String
        
        Private _A03 As String
        
        Private _A04 As String
        
        Private _A05 As String
        
        Private _A06 As String
        
        Private _A07 As String
        
        Private _A08 As String
        
        Private _A09 As String
        
        Private _A10 As String
        
        Private _A11 As String
        
        Private _A12 As String
        
        Private _A13 As String
        
        Private _A14 As String
        
        Private _A15 As String
        
        Private _A16 As String
        
        Private _A17 As String
        
        Private _A18 As String
        
        Private _A19 As String
        
        Private _A20 As String
        
        Private _A21 As String
        
        Private _A22 As String
        
        Private _A23 As String
        
        Private _A24 As String
        
        Private _A25 As String
        
        Private _A26 As String
        
        Private _A27 As String
        
        Private _A28 As String
        
        Private _A29 As String
        
        Private _A30 As String
        
        Private _C01 As String
        
        Private _C02 As String
        
        Private _C03 As String
        
        Private _C04 As String
        
        Private _C05 As String
        
        Private _C06 As String
        
        Private _C07 As String
        
        Private _C08 As String
        
        Private _C09 As String
        
        Private _C10 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set
                If ((Me._工單組別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set
                If (String.Equals(Me._磅數, value) = false) Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")>  _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set
                If (String.Equals(Me._紙別名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="SmallMoney NOT NULL")>  _
        Public Property 付印模數() As Decimal
            Get
                Return Me._付印模數
            End Get
            Set
                If ((Me._付印模數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷版號", DbType:="NVarChar(30)")>  _
        Public Property 印刷版號() As String
            Get
                Return Me._印刷版號
            End Get
            Set
                If (String.Equals(Me._印刷版號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷版號 = value
                    Me.SendPropertyChanged("印刷版號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數背面", DbType:="NVarChar(8)")>  _
        Public Property 磅數背面() As String
            Get
                Return Me._磅數背面
            End Get
            Set
                If (String.Equals(Me._磅數背面, value) = false) Then
                    Me.SendPropertyChanging
                    Me._磅數背面 = value
                    Me.SendPropertyChanged("磅數背面")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱背面", DbType:="NVarChar(14)")>  _
        Public Property 紙別名稱背面() As String
            Get
                Return Me._紙別名稱背面
            End Get
            Set
                If (String.Equals(Me._紙別名稱背面, value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙別名稱背面 = value
                    Me.SendPropertyChanged("紙別名稱背面")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度裁紙來紙面紙", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度裁紙來紙面紙() As Byte
            Get
                Return Me._進度裁紙來紙面紙
            End Get
            Set
                If ((Me._進度裁紙來紙面紙 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度裁紙來紙面紙 = value
                    Me.SendPropertyChanged("進度裁紙來紙面紙")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度裁紙來紙底紙", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度裁紙來紙底紙() As Byte
            Get
                Return Me._進度裁紙來紙底紙
            End Get
            Set
                If ((Me._進度裁紙來紙底紙 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度裁紙來紙底紙 = value
                    Me.SendPropertyChanged("進度裁紙來紙底紙")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模號", DbType:="NVarChar(30)")>  _
        Public Property 刀模號() As String
            Get
                Return Me._刀模號
            End Get
            Set
                If (String.Equals(Me._刀模號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._刀模號 = value
                    Me.SendPropertyChanged("刀模號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_凸版號", DbType:="NVarChar(30)")>  _
        Public Property 凸版號() As String
            Get
                Return Me._凸版號
            End Get
            Set
                If (String.Equals(Me._凸版號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._凸版號 = value
                    Me.SendPropertyChanged("凸版號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_燙版號", DbType:="NVarChar(30)")>  _
        Public Property 燙版號() As String
            Get
                Return Me._燙版號
            End Get
            Set
                If (String.Equals(Me._燙版號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._燙版號 = value
                    Me.SendPropertyChanged("燙版號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度印刷用紙S", DbType:="NVarChar(1)")>  _
        Public Property 進度印刷用紙S() As System.Nullable(Of Char)
            Get
                Return Me._進度印刷用紙S
            End Get
            Set
                If (Me._進度印刷用紙S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度印刷用紙S = value
                    Me.SendPropertyChanged("進度印刷用紙S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度印刷用版S", DbType:="NVarChar(1)")>  _
        Public Property 進度印刷用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度印刷用版S
            End Get
            Set
                If (Me._進度印刷用版S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度印刷用版S = value
                    Me.SendPropertyChanged("進度印刷用版S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度上光菲林S", DbType:="NVarChar(1)")>  _
        Public Property 進度上光菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度上光菲林S
            End Get
            Set
                If (Me._進度上光菲林S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度上光菲林S = value
                    Me.SendPropertyChanged("進度上光菲林S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度上光用版S", DbType:="NVarChar(1)")>  _
        Public Property 進度上光用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度上光用版S
            End Get
            Set
                If (Me._進度上光用版S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度上光用版S = value
                    Me.SendPropertyChanged("進度上光用版S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度軋盒刀模S", DbType:="NVarChar(1)")>  _
        Public Property 進度軋盒刀模S() As System.Nullable(Of Char)
            Get
                Return Me._進度軋盒刀模S
            End Get
            Set
                If (Me._進度軋盒刀模S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度軋盒刀模S = value
                    Me.SendPropertyChanged("進度軋盒刀模S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度燙金菲林S", DbType:="NVarChar(1)")>  _
        Public Property 進度燙金菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度燙金菲林S
            End Get
            Set
                If (Me._進度燙金菲林S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度燙金菲林S = value
                    Me.SendPropertyChanged("進度燙金菲林S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度燙金用版S", DbType:="NVarChar(1)")>  _
        Public Property 進度燙金用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度燙金用版S
            End Get
            Set
                If (Me._進度燙金用版S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度燙金用版S = value
                    Me.SendPropertyChanged("進度燙金用版S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度擊凸菲林S", DbType:="NVarChar(1)")>  _
        Public Property 進度擊凸菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度擊凸菲林S
            End Get
            Set
                If (Me._進度擊凸菲林S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度擊凸菲林S = value
                    Me.SendPropertyChanged("進度擊凸菲林S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度擊凸用版S", DbType:="NVarChar(1)")>  _
        Public Property 進度擊凸用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度擊凸用版S
            End Get
            Set
                If (Me._進度擊凸用版S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度擊凸用版S = value
                    Me.SendPropertyChanged("進度擊凸用版S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度裱紙坑紙S", DbType:="NVarChar(1)")>  _
        Public Property 進度裱紙坑紙S() As System.Nullable(Of Char)
            Get
                Return Me._進度裱紙坑紙S
            End Get
            Set
                If (Me._進度裱紙坑紙S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度裱紙坑紙S = value
                    Me.SendPropertyChanged("進度裱紙坑紙S")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度排程", DbType:="Int NOT NULL")>  _
        Public Property 進度排程() As Integer
            Get
                Return Me._進度排程
            End Get
            Set
                If ((Me._進度排程 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度排程 = value
                    Me.SendPropertyChanged("進度排程")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date NOT NULL")>  _
        Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set
                If ((Me._預交日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷正數", DbType:="Int NOT NULL")>  _
        Public Property 印刷正數() As Integer
            Get
                Return Me._印刷正數
            End Get
            Set
                If ((Me._印刷正數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._印刷正數 = value
                    Me.SendPropertyChanged("印刷正數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷校車", DbType:="Int NOT NULL")>  _
        Public Property 印刷校車() As Integer
            Get
                Return Me._印刷校車
            End Get
            Set
                If ((Me._印刷校車 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._印刷校車 = value
                    Me.SendPropertyChanged("印刷校車")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工放損", DbType:="Int NOT NULL")>  _
        Public Property 加工放損() As Integer
            Get
                Return Me._加工放損
            End Get
            Set
                If ((Me._加工放損 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._加工放損 = value
                    Me.SendPropertyChanged("加工放損")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產規格", DbType:="NVarChar(20)")>  _
        Public Property 生產規格() As String
            Get
                Return Me._生產規格
            End Get
            Set
                If (String.Equals(Me._生產規格, value) = false) Then
                    Me.SendPropertyChanging
                    Me._生產規格 = value
                    Me.SendPropertyChanged("生產規格")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量放損", DbType:="NVarChar(20)")>  _
        Public Property 數量放損() As String
            Get
                Return Me._數量放損
            End Get
            Set
                If (String.Equals(Me._數量放損, value) = false) Then
                    Me.SendPropertyChanging
                    Me._數量放損 = value
                    Me.SendPropertyChanged("數量放損")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷顏色", DbType:="NVarChar(200)")>  _
        Public Property 印刷顏色() As String
            Get
                Return Me._印刷顏色
            End Get
            Set
                If (String.Equals(Me._印刷顏色, value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷顏色 = value
                    Me.SendPropertyChanged("印刷顏色")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_串接製程", DbType:="NVarChar(500)")>  _
        Public Property 串接製程() As String
            Get
                Return Me._串接製程
            End Get
            Set
                If (String.Equals(Me._串接製程, value) = false) Then
                    Me.SendPropertyChanging
                    Me._串接製程 = value
                    Me.SendPropertyChanged("串接製程")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A01", DbType:="NVarChar(120)")>  _
        Public Property A01() As String
            Get
                Return Me._A01
            End Get
            Set
                If (String.Equals(Me._A01, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A01 = value
                    Me.SendPropertyChanged("A01")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A02", DbType:="NVarChar(120)")>  _
        Public Property A02() As String
            Get
                Return Me._A02
            End Get
            Set
                If (String.Equals(Me._A02, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A02 = value
                    Me.SendPropertyChanged("A02")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A03", DbType:="NVarChar(120)")>  _
        Public Property A03() As String
            Get
                Return Me._A03
            End Get
            Set
                If (String.Equals(Me._A03, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A03 = value
                    Me.SendPropertyChanged("A03")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A04", DbType:="NVarChar(120)")>  _
        Public Property A04() As String
            Get
                Return Me._A04
            End Get
            Set
                If (String.Equals(Me._A04, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A04 = value
                    Me.SendPropertyChanged("A04")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A05", DbType:="NVarChar(120)")>  _
        Public Property A05() As String
            Get
                Return Me._A05
            End Get
            Set
                If (String.Equals(Me._A05, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A05 = value
                    Me.SendPropertyChanged("A05")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A06", DbType:="NVarChar(120)")>  _
        Public Property A06() As String
            Get
                Return Me._A06
            End Get
            Set
                If (String.Equals(Me._A06, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A06 = value
                    Me.SendPropertyChanged("A06")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A07", DbType:="NVarChar(120)")>  _
        Public Property A07() As String
            Get
                Return Me._A07
            End Get
            Set
                If (String.Equals(Me._A07, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A07 = value
                    Me.SendPropertyChanged("A07")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A08", DbType:="NVarChar(120)")>  _
        Public Property A08() As String
            Get
                Return Me._A08
            End Get
            Set
                If (String.Equals(Me._A08, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A08 = value
                    Me.SendPropertyChanged("A08")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A09", DbType:="NVarChar(120)")>  _
        Public Property A09() As String
            Get
                Return Me._A09
            End Get
            Set
                If (String.Equals(Me._A09, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A09 = value
                    Me.SendPropertyChanged("A09")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A10", DbType:="NVarChar(120)")>  _
        Public Property A10() As String
            Get
                Return Me._A10
            End Get
            Set
                If (String.Equals(Me._A10, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A10 = value
                    Me.SendPropertyChanged("A10")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A11", DbType:="NVarChar(120)")>  _
        Public Property A11() As String
            Get
                Return Me._A11
            End Get
            Set
                If (String.Equals(Me._A11, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A11 = value
                    Me.SendPropertyChanged("A11")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A12", DbType:="NVarChar(120)")>  _
        Public Property A12() As String
            Get
                Return Me._A12
            End Get
            Set
                If (String.Equals(Me._A12, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A12 = value
                    Me.SendPropertyChanged("A12")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A13", DbType:="NVarChar(120)")>  _
        Public Property A13() As String
            Get
                Return Me._A13
            End Get
            Set
                If (String.Equals(Me._A13, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A13 = value
                    Me.SendPropertyChanged("A13")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A14", DbType:="NVarChar(120)")>  _
        Public Property A14() As String
            Get
                Return Me._A14
            End Get
            Set
                If (String.Equals(Me._A14, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A14 = value
                    Me.SendPropertyChanged("A14")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A15", DbType:="NVarChar(120)")>  _
        Public Property A15() As String
            Get
                Return Me._A15
            End Get
            Set
                If (String.Equals(Me._A15, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A15 = value
                    Me.SendPropertyChanged("A15")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A16", DbType:="NVarChar(120)")>  _
        Public Property A16() As String
            Get
                Return Me._A16
            End Get
            Set
                If (String.Equals(Me._A16, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A16 = value
                    Me.SendPropertyChanged("A16")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A17", DbType:="NVarChar(120)")>  _
        Public Property A17() As String
            Get
                Return Me._A17
            End Get
            Set
                If (String.Equals(Me._A17, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A17 = value
                    Me.SendPropertyChanged("A17")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A18", DbType:="NVarChar(120)")>  _
        Public Property A18() As String
            Get
                Return Me._A18
            End Get
            Set
                If (String.Equals(Me._A18, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A18 = value
                    Me.SendPropertyChanged("A18")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A19", DbType:="NVarChar(120)")>  _
        Public Property A19() As String
            Get
                Return Me._A19
            End Get
            Set
                If (String.Equals(Me._A19, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A19 = value
                    Me.SendPropertyChanged("A19")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A20", DbType:="NVarChar(120)")>  _
        Public Property A20() As String
            Get
                Return Me._A20
            End Get
            Set
                If (String.Equals(Me._A20, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A20 = value
                    Me.SendPropertyChanged("A20")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A21", DbType:="NVarChar(120)")>  _
        Public Property A21() As String
            Get
                Return Me._A21
            End Get
            Set
                If (String.Equals(Me._A21, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A21 = value
                    Me.SendPropertyChanged("A21")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A22", DbType:="NVarChar(120)")>  _
        Public Property A22() As String
            Get
                Return Me._A22
            End Get
            Set
                If (String.Equals(Me._A22, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A22 = value
                    Me.SendPropertyChanged("A22")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A23", DbType:="NVarChar(120)")>  _
        Public Property A23() As String
            Get
                Return Me._A23
            End Get
            Set
                If (String.Equals(Me._A23, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A23 = value
                    Me.SendPropertyChanged("A23")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A24", DbType:="NVarChar(120)")>  _
        Public Property A24() As String
            Get
                Return Me._A24
            End Get
            Set
                If (String.Equals(Me._A24, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A24 = value
                    Me.SendPropertyChanged("A24")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A25", DbType:="NVarChar(120)")>  _
        Public Property A25() As String
            Get
                Return Me._A25
            End Get
            Set
                If (String.Equals(Me._A25, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A25 = value
                    Me.SendPropertyChanged("A25")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A26", DbType:="NVarChar(120)")>  _
        Public Property A26() As String
            Get
                Return Me._A26
            End Get
            Set
                If (String.Equals(Me._A26, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A26 = value
                    Me.SendPropertyChanged("A26")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A27", DbType:="NVarChar(120)")>  _
        Public Property A27() As String
            Get
                Return Me._A27
            End Get
            Set
                If (String.Equals(Me._A27, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A27 = value
                    Me.SendPropertyChanged("A27")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A28", DbType:="NVarChar(120)")>  _
        Public Property A28() As String
            Get
                Return Me._A28
            End Get
            Set
                If (String.Equals(Me._A28, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A28 = value
                    Me.SendPropertyChanged("A28")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A29", DbType:="NVarChar(120)")>  _
        Public Property A29() As String
            Get
                Return Me._A29
            End Get
            Set
                If (String.Equals(Me._A29, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A29 = value
                    Me.SendPropertyChanged("A29")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A30", DbType:="NVarChar(120)")>  _
        Public Property A30() As String
            Get
                Return Me._A30
            End Get
            Set
                If (String.Equals(Me._A30, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A30 = value
                    Me.SendPropertyChanged("A30")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C01", DbType:="NVarChar(120)")>  _
        Public Property C01() As String
            Get
                Return Me._C01
            End Get
            Set
                If (String.Equals(Me._C01, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C01 = value
                    Me.SendPropertyChanged("C01")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C02", DbType:="NVarChar(120)")>  _
        Public Property C02() As String
            Get
                Return Me._C02
            End Get
            Set
                If (String.Equals(Me._C02, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C02 = value
                    Me.SendPropertyChanged("C02")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C03", DbType:="NVarChar(120)")>  _
        Public Property C03() As String
            Get
                Return Me._C03
            End Get
            Set
                If (String.Equals(Me._C03, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C03 = value
                    Me.SendPropertyChanged("C03")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C04", DbType:="NVarChar(120)")>  _
        Public Property C04() As String
            Get
                Return Me._C04
            End Get
            Set
                If (String.Equals(Me._C04, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C04 = value
                    Me.SendPropertyChanged("C04")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C05", DbType:="NVarChar(120)")>  _
        Public Property C05() As String
            Get
                Return Me._C05
            End Get
            Set
                If (String.Equals(Me._C05, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C05 = value
                    Me.SendPropertyChanged("C05")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C06", DbType:="NVarChar(120)")>  _
        Public Property C06() As String
            Get
                Return Me._C06
            End Get
            Set
                If (String.Equals(Me._C06, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C06 = value
                    Me.SendPropertyChanged("C06")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C07", DbType:="NVarChar(120)")>  _
        Public Property C07() As String
            Get
                Return Me._C07
            End Get
            Set
                If (String.Equals(Me._C07, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C07 = value
                    Me.SendPropertyChanged("C07")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C08", DbType:="NVarChar(120)")>  _
        Public Property C08() As String
            Get
                Return Me._C08
            End Get
            Set
                If (String.Equals(Me._C08, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C08 = value
                    Me.SendPropertyChanged("C08")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C09", DbType:="NVarChar(120)")>  _
        Public Property C09() As String
            Get
                Return Me._C09
            End Get
            Set
                If (String.Equals(Me._C09, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C09 = value
                    Me.SendPropertyChanged("C09")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C10", DbType:="NVarChar(120)")>  _
        Public Property C10() As String
            Get
                Return Me._C10
            End Get
            Set
                If (String.Equals(Me._C10, value) = false) Then
                    Me.SendPropertyChanging
                    Me._C10 = value
                    Me.SendPropertyChanged("C10")
                End If
            End Set
        End Property
        
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
