/*
 * Checks the contact and mail features against a live site and a local mail catcher that is polled
 * over HTTP. The contact form is rendered with bUnit and submitted through the real service, the
 * mail API is called directly, and received messages are looked up by subject. Two fixtures are
 * used, one with mail settings and one without, to cover both sending and not sending. Names and
 * subjects carry random parts, so mail left by earlier runs won't match.
 */
using System.Net;
using System.Net.Http.Json;
using System.Text.Json;
using Bunit;
using Bunit.TestDoubles;
using HomePage.Components.Pages;
using HomePage.Models;
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using Microsoft.Extensions.DependencyInjection;
using MudBlazor;
using MudBlazor.Services;

/// <summary>The contact page, the mail API and the OTP check; smtp4dev (mailhost.sh) receives the mail.</summary>
public class MailTests(Site site, SiteWithoutSettings bare) : IClassFixture<Site>, IClassFixture<SiteWithoutSettings>, IAsyncLifetime
{
    /// <summary>
    /// Static, so every test shares one client for the catcher's API on a fixed local port.
    /// </summary>
    private static readonly HttpClient Smtp4dev = new() { BaseAddress = new Uri("http://127.0.0.1:5081/") };
    private readonly BunitContext page = new();

    public Task InitializeAsync() => Task.CompletedTask;

    public Task DisposeAsync() => page.DisposeAsync().AsTask();

    /// <summary>The mail smtp4dev received with this subject, and its HTML body; null if none came.</summary>
    private static async Task<(JsonElement Mail, string Body)?> Received(string subject, int tries = 40)
    {
        // The delay runs after each pass, so the default 40 tries wait about ten seconds in total
        // before returning null.
        for (var i = 0; i < tries; i++, await Task.Delay(250))
        {
            // Each poll scans at most the first 500 stored messages.
            var list = await Smtp4dev.GetFromJsonAsync<JsonElement>("api/messages?pageSize=500");
            foreach (var mail in list.GetProperty("results").EnumerateArray().Where(m => m.GetProperty("subject").GetString() == subject))
            {
                // Returns the first message whose subject matches exactly, together with its HTML
                // body, fetched by id.
                return (mail, await Smtp4dev.GetStringAsync($"api/messages/{mail.GetProperty("id").GetString()}/html"));
            }
        }
        return null;
    }

    private async Task SendContactForm(string name, bool withDate)
    {
        // Same wiring as the blog tests, but only the contact service is registered, because this
        // form needs no database.
        page.JSInterop.Mode = JSRuntimeMode.Loose;
        page.Services.AddMudServices();
        page.Services.AddHttpClient("ApiClient", client => client.BaseAddress = new Uri(site.Address));
        page.Services.AddScoped<IContactUsService, ContactUsService>();
        page.Render<MudPopoverProvider>();
        var form = page.Render<ContactUsCreate>();
        form.Find("input[placeholder='Enter your name']").Change(name);
        form.Find("input[placeholder='Enter your email']").Change("somchai@example.com");
        form.Find("input[placeholder='Enter your mobile number']").Change("0812345678");
        // ^= matches on a placeholder prefix, so only the start of the longer placeholder text has
        // to stay the same.
        form.Find("input[placeholder^='Enter your email or phone']").Change("Phone, mornings");
        if (withDate)
        {
            // Ticking the box adds a contact date; the first contact test then expects today's
            // date in the mail.
            form.Find("input[type=checkbox]").Change(true);
        }
        form.Find("textarea[placeholder='Enter the reason for this contact']").Change("A demo of Symphony");
        form.Find("textarea[placeholder^='Tell us how']").Change("A trade fair");
        form.Find("button.btn-primary").Click();
        // Sending is asynchronous, so the loop polls bUnit's navigation history for up to 60 × 250
        // ms, about fifteen seconds, until the form navigates away.
        var navigation = page.Services.GetRequiredService<BunitNavigationManager>();
        var snackbar = page.Services.GetRequiredService<ISnackbar>();
        for (var tries = 0; navigation.History.Count == 0 && tries < 60; tries++)
        {
            await Task.Delay(250);
        }
        // Success is exactly one navigation, to the root, plus the confirmation snackbar.
        Assert.Equal("/", navigation.History.Single().Uri);
        Assert.Contains(snackbar.ShownSnackbars, bar => bar.Message == "Contact details have been sent to Brightwater Studio Office");
    }

    [Fact]
    public async Task ContactPageMailsEveryFieldToTheOffice()
    {
        // An eight-hex-digit random suffix makes the name, and so the subject, unique to this run.
        var name = "Somchai " + Guid.NewGuid().ToString("N")[..8];
        await SendContactForm(name, withDate: true);
        var received = await Received("Contact us: " + name);
        Assert.NotNull(received);
        // The only recipient is the office address; the visitor's email appears in the body but is
        // not a recipient.
        Assert.Equal(["info@northwind.example"], received.Value.Mail.GetProperty("to").EnumerateArray().Select(to => to.GetString()));
        foreach (var field in new[] { name, "somchai@example.com", "0812345678", "Phone, mornings", DateTime.Today.ToString("M/d/yyyy"), "A demo of Symphony", "A trade fair" })
        {
            Assert.Contains(field, received.Value.Body);
        }
    }

    [Fact]
    public async Task ContactPageWithoutADateMailsTheOtherFields()
    {
        var name = "Somsri " + Guid.NewGuid().ToString("N")[..8];
        await SendContactForm(name, withDate: false);
        var received = await Received("Contact us: " + name);
        // Without a date, the label is still written, followed directly by the line break.
        Assert.Contains("Date to contact: <br>", received!.Value.Body);
        Assert.Contains("A trade fair", received.Value.Body);
    }

    [Fact]
    public async Task EmailApiMailsAllFiveAddressesOnceForThisMachineOnly()
    {
        var subject = "Five " + Guid.NewGuid();
        // email4 holds two addresses separated by a semicolon; they are split apart, giving five
        // recipients in the order they were sent.
        var answer = await (await site.Http.PostAsJsonAsync("api/email", new ReceiverEmail { email1 = "one@northwind.example", email2 = "two@northwind.example", email3 = "three@northwind.example", email4 = "a@x;b@y", emailsubject = subject, emailmessage = "<p>Hello</p>" }))
            .Content.ReadFromJsonAsync<ReceiverEmail>();
        // The answer echoes the request with msgcode filled in; here 1 is expected, and the site
        // without settings answers 2.
        Assert.Equal(1, answer!.msgcode);
        var received = await Received(subject);
        Assert.Equal(["one@northwind.example", "two@northwind.example", "three@northwind.example", "a@x", "b@y"], received!.Value.Mail.GetProperty("to").EnumerateArray().Select(to => to.GetString()));
        // A POST through the fixture's outside address is refused with 403 Forbidden.
        using var outside = new HttpClient { BaseAddress = new Uri(site.Outside) };
        Assert.Equal(HttpStatusCode.Forbidden, (await outside.PostAsJsonAsync("api/email", new ReceiverEmail { email1 = "one@northwind.example", emailsubject = subject })).StatusCode);
    }

    [Fact]
    public async Task EmailApiWithoutEmailOptionsSendsNothing()
    {
        var subject = "Unsent " + Guid.NewGuid();
        var answer = await (await bare.Http.PostAsJsonAsync("api/email", new ReceiverEmail { email1 = "one@northwind.example", emailsubject = subject }))
            .Content.ReadFromJsonAsync<ReceiverEmail>();
        Assert.Equal(2, answer!.msgcode);
        // Fewer tries, about two seconds, since no mail is expected to arrive.
        Assert.Null(await Received(subject, tries: 8));
    }

    [Fact]
    public async Task OtpCheckAsksForTheCodeRefusesAWrongOrLateOneAndTakesTheRightOne()
    {
        // Posts a fixed expected code together with an expiry, and returns the status and body
        // text.
        async Task<(HttpStatusCode, string)> Check(string typed, DateTime expiry)
        {
            var answer = await site.Http.PostAsJsonAsync("api/contactus/validateemailotp", new ContactUs { Name = "Somchai", Email = "somchai@example.com", UserEmailOtpCode = typed, EmailOtpCode = "482913", EmailOtpExpiry = expiry });
            return (answer.StatusCode, await answer.Content.ReadAsStringAsync());
        }

        // An empty entry is refused with its own message before any comparison with the expected
        // code.
        var (status, text) = await Check("", DateTime.Now);
        Assert.Equal(HttpStatusCode.BadRequest, status);
        Assert.Contains("Email OTP needs to be filled", text);
        (status, text) = await Check("111111", DateTime.Now);
        Assert.Equal(HttpStatusCode.BadRequest, status);
        Assert.Contains("Email OTP is invalid or expired. Please retry.", text);
        (status, text) = await Check("482913", DateTime.Now.AddMinutes(-6));
        Assert.Equal(HttpStatusCode.BadRequest, status);
        Assert.Contains("Email OTP is invalid or expired. Please retry.", text);
        (status, _) = await Check("482913", DateTime.Now.AddMinutes(-4));
        Assert.Equal(HttpStatusCode.OK, status);
    }
}
