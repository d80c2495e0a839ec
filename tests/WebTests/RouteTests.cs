using Bunit;
using HomePage.Components;
using Microsoft.AspNetCore.Components;
using Microsoft.Extensions.DependencyInjection;
using MudBlazor.Services;

/// <summary>The router's answer for an address that no page has.</summary>
public class RouteTests : IAsyncLifetime
{
    private readonly BunitContext page = new();

    public Task InitializeAsync() => Task.CompletedTask;

    public Task DisposeAsync() => page.DisposeAsync().AsTask();

    /// <summary>Stands for the browser: a clicked link is an intercepted navigation; a forced load is only recorded.</summary>
    private sealed class Browser : NavigationManager
    {
        public readonly List<string> ForcedLoads = [];

        public Browser() => Initialize("http://localhost/", "http://localhost/");

        public async Task Click(string uri, bool intercepted = true)
        {
            if (await NotifyLocationChangingAsync(uri, null, intercepted))
            {
                Uri = uri;
                NotifyLocationChanged(intercepted);
            }
        }

        protected override void NavigateToCore(string uri, NavigationOptions options)
        {
            if (options.ForceLoad)
            {
                ForcedLoads.Add(uri);
                return;
            }
            _ = Click(ToAbsoluteUri(uri).ToString(), intercepted: false);
        }

        protected override void SetNavigationLockState(bool value)
        {
        }
    }

    [Fact]
    public async Task AClickedLinkToAnUnknownAddressEndsOnNotFoundInTheLayout()
    {
        page.JSInterop.Mode = JSRuntimeMode.Loose;
        page.Services.AddMudServices();
        var browser = new Browser();
        page.Services.AddSingleton<NavigationManager>(browser);
        var site = page.Render<Routes>();

        await site.InvokeAsync(() => browser.Click("http://localhost/faq/#faq"));
        site.WaitForAssertion(() => Assert.Contains("Page not found", site.Markup));
        Assert.Contains("/aboutus/#aboutus", site.Markup);
        Assert.Empty(browser.ForcedLoads);

        await site.InvokeAsync(() => browser.Click("http://localhost/aboutus/#aboutus"));
        site.WaitForAssertion(() => Assert.DoesNotContain("Page not found", site.Markup));
        Assert.Equal("http://localhost/aboutus/#aboutus", browser.Uri);
    }
}
