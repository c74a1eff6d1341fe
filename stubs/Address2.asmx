<%@ WebService Class="Stubs.Address2" %>
