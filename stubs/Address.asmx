<%@ WebService Class="Stubs.Address" %>
