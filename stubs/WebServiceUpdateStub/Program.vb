' Stand-in for the update and licensing SOAP service, which can't be had here. It serves the
' service's SOAP 1.1 document/literal contract at /WebServiceUpdate.asmx (through SoapCore) and
' the release files from the files folder at /files/. Start it with --urls http://localhost:5123.
Imports System.IO
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.FileProviders
Imports Microsoft.Extensions.Logging
Imports SoapCore

Module Program
    Sub Main(ByVal args As String())
        Dim builder As WebApplicationBuilder = WebApplication.CreateBuilder(args)
        builder.Logging.SetMinimumLevel(LogLevel.Warning)
        builder.Services.AddSoapCore()
        builder.Services.AddHttpContextAccessor()
        builder.Services.AddSingleton(Of UpdateService)()
        Dim app As WebApplication = builder.Build()
        app.UseStaticFiles(New StaticFileOptions With {
            .FileProvider = New PhysicalFileProvider(Path.Combine(AppContext.BaseDirectory, "files")),
            .RequestPath = "/files",
            .ServeUnknownFileTypes = True})
        CType(app, IApplicationBuilder).UseSoapEndpoint(Of UpdateService)("/WebServiceUpdate.asmx", New SoapEncoderOptions(), SoapSerializer.XmlSerializer)
        app.Run()
    End Sub
End Module
