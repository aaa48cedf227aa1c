<%@ Application Inherits="FMStocksUpgrade.Global" Language="C#" %>
