<%@ Application Language="C#" Inherits="FenroRio.Global_asax" %>
