<%@ WebService Language="VB" Class="TarifrechnerServer.cTarifrechnerWS" %>
