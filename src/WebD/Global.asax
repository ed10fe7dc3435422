<%@ Application Codebehind="Global.asax.cs" Inherits="CMS.MvcApplication" Language="C#" %>
