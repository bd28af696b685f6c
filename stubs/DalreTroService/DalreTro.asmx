<%@ WebService Language="VB" Class="DalreTroHost.DalreTro, DalreTroHost" %>
