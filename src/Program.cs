/*
 * Configures and starts the web host with Blazor components in interactive server rendering, API
 * controllers and MudBlazor with snackbars at top centre. It also registers a named HttpClient, a
 * SQLite-backed DapperContext and the blog and contact services. It then builds the request
 * pipeline and runs it.
 */
using HomePage.Components;
using MudBlazor.Services;
using MudBlazor;
using HomePage.DbContext;
using HomePage.Repositories;
using HomePage.Models;
using HomePage.Services;

class Program
{
    static void Main(string[] args)
    {
        var builder = WebApplication.CreateBuilder(args);

        builder.Services.AddRazorComponents()
            .AddInteractiveServerComponents();

        // A missing post is answered as JSON null, which BlogService reads as an empty Blog.
        builder.Services.AddControllers(options => options.OutputFormatters.RemoveType<Microsoft.AspNetCore.Mvc.Formatters.HttpNoContentOutputFormatter>());

        builder.Services.AddMudServices(config =>
        {
            config.SnackbarConfiguration.PositionClass = Defaults.Classes.Position.TopCenter;
        });

        builder.Services.AddHttpClient("ApiClient", client =>
        {
            var host = builder.Configuration["ApiBaseAddress"];
            // The base address comes from the ApiBaseAddress setting; if that setting is absent,
            // new Uri throws when the client is first created.
            client.BaseAddress = new Uri(host);
        });
        builder.Services.AddScoped<DapperContext>(provider =>
        {
            // The factory runs when DapperContext is resolved, so a missing or empty connection
            // string fails on first use rather than at startup.
            var connectionString = builder.Configuration.GetConnectionString("SQLiteConnection");
            if (string.IsNullOrEmpty(connectionString))
            {
                throw new InvalidOperationException("Connection string 'SQLiteConnection' is not configured.");
            }
            return new DapperContext(connectionString);
        });

        // Scoped services under interactive server rendering live as long as the user's circuit.
        builder.Services.AddScoped<IBlogRepository, BlogRepository>();
        builder.Services.AddScoped<IContactUsService, ContactUsService>();
        builder.Services.AddScoped<IBlogService, BlogService>();
        var app = builder.Build();

        // Configure the HTTP request pipeline.
        if (!app.Environment.IsDevelopment())
        {
            app.UseExceptionHandler("/Error");
            //// The default HSTS value is 30 days. You may want to change this for production scenarios, see https://aka.ms/aspnetcore-hsts.
            app.UseHsts();
        }

        app.UseHttpsRedirection();

        app.UseStaticFiles();
        app.UseRouting();
        // Antiforgery has to sit after routing and before the endpoints are mapped, so its
        // position here matters.
        app.UseAntiforgery();
        app.UseAuthorization();

        // Exposes attribute-routed API controllers alongside the component endpoints.
        app.MapControllers();

        app.MapRazorComponents<HomePage.Components.App>()
            .AddInteractiveServerRenderMode();

        app.Run();
    }
}
