<%@ WebService Class="Stubs.Address3" %>
