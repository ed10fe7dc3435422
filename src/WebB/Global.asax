<%@ Application Codebehind="Global.asax.cs" Inherits="cms.MvcApplication" Language="C#" %>
