<%@ WebService Class="Stubs.KtoPruef" %>
