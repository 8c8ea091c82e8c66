' Declares a delegate type for handlers that receive a sender and a CityEventArgs.
#Region "[號碼選定事件]"
Public Delegate Sub vCityEventHandler(ByVal sender As Object, ByVal e As CityEventArgs)
#End Region
