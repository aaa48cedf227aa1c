<%@ Application Inherits="FMStocksInline.Global" Language="C#" %>
