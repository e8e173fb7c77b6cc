' Stand-in for the register's web services (README): one SOAP endpoint "/<Name>.asmx" for each
' contract in this folder (<ServiceContract(Name:=…)>), answered from the in-memory Store.
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.Extensions.DependencyInjection
Imports SoapCore

Module Program
    Sub Main(args As String())
        Dim builder = WebApplication.CreateBuilder(args)
        builder.Services.AddSoapCore()
        Dim contracts = GetType(Program).Assembly.GetTypes().Where(Function(t) t.IsInterface AndAlso t.GetCustomAttributes(GetType(ServiceContractAttribute), False).Any()).ToList()
        For Each contract In contracts
            Dim implementation = GetType(Program).Assembly.GetTypes().First(Function(t) t.IsClass AndAlso contract.IsAssignableFrom(t))
            builder.Services.AddSingleton(contract, implementation)
        Next
        Dim app = builder.Build()
        Store.Load(IO.Path.Combine(AppContext.BaseDirectory, "data"))
        For Each contract In contracts
            Dim name = CType(contract.GetCustomAttributes(GetType(ServiceContractAttribute), False)(0), ServiceContractAttribute).Name
            SoapEndpointExtensions.UseSoapEndpoint(CType(app, IApplicationBuilder), contract,
                Sub(o)
                    o.Path = "/" & name & ".asmx"
                    o.EncoderOptions = {New SoapEncoderOptions()}
                    o.SoapSerializer = SoapSerializer.XmlSerializer
                End Sub)
        Next
        app.Run()
    End Sub
End Module
