<%@ Application Inherits="ASP.global_asax" Language="C#" ClassName="global_asax_application" %>
