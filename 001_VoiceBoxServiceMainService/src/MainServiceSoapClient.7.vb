Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
End Class
