/*
 * Exercises the blog end to end against a running site shared through a class fixture. Raw HTTP
 * calls hit the blog API and the server-rendered pages, while bUnit renders the create forms
 * in-process with the real service, repository and SQLite context pointed at the same database.
 * Tests that render components first call JoinPageToSite, which also resets the edit password.
 * Tests that check ordering or neighbour links first empty BlogPosts, so their results depend only
 * on the posts they add.
 */
using System.Net.Http.Json;
using Bunit;
using HomePage.Components.Pages;
using HomePage.DbContext;
using HomePage.Models;
using HomePage.Repositories;
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Forms;
using Microsoft.Extensions.DependencyInjection;
using MudBlazor;
using MudBlazor.Services;

/// <summary>The blog: pages, service, API, repository and SQLite, on a site of its own.</summary>
public class BlogTests(Site site) : IClassFixture<Site>, IAsyncLifetime
{
    /// <summary>
    /// xUnit builds a new test-class instance for each test, so each test gets its own bUnit
    /// context, and DisposeAsync releases it.
    /// </summary>
    private readonly BunitContext page = new();

    private void JoinPageToSite()
    {
        // Loose mode makes JS interop calls that no test has set up return defaults instead of
        // failing the render.
        page.JSInterop.Mode = JSRuntimeMode.Loose;
        page.Services.AddMudServices();
        // Any component or service that asks IHttpClientFactory for ApiClient talks to the
        // fixture's server.
        page.Services.AddHttpClient("ApiClient", client => client.BaseAddress = new Uri(site.Address));
        // Rows written through the rendered page and rows written through the API end up in one
        // database.
        page.Services.AddScoped(_ => new DapperContext(site.Database));
        page.Services.AddScoped<IBlogRepository, BlogRepository>();
        page.Services.AddScoped<IBlogService, BlogService>();
        // Replaces any password rows with one known password, which the password and form tests
        // then type.
        site.Sql("DELETE FROM BlogPassword; INSERT INTO BlogPassword VALUES ('s3cret')");
        // MudBlazor popovers need a provider rendered in the same context before components that
        // use them.
        page.Render<MudPopoverProvider>();
    }

    /// <summary>
    /// Creates a post straight through the API. The image name is taken from the id, but no image
    /// file is written. ContinueWith followed by Unwrap flattens the nested task, so callers await
    /// the deserialized Blog directly.
    /// </summary>
    private Task<Blog?> Post(string blogId, string heading) =>
        site.Http.PostAsJsonAsync("api/blog/blogcreate", new Blog { BlogId = blogId, Heading = heading, SubHeading = heading + " in short", Body = "<p>" + heading + " <b>body</b></p>", Image = blogId + ".png" })
            .ContinueWith(answer => answer.Result.Content.ReadFromJsonAsync<Blog>()).Unwrap();

    public Task InitializeAsync() => Task.CompletedTask;

    public Task DisposeAsync() => page.DisposeAsync().AsTask();

    [Fact]
    public async Task ApiNumbersListsAndLinksPosts()
    {
        site.Sql("DELETE FROM BlogPosts");
        // With the table empty, the next id is 1, zero-padded to eight digits.
        Assert.Equal("00000001", await site.Http.GetStringAsync("api/blog/getnextblogid"));
        await Post("00000001", "First");
        await Post("00000009", "Second");
        // The next id follows the highest stored BlogId, not the row count: after 00000001 and
        // 00000009 it is 00000010, not 00000003.
        Assert.Equal("00000010", await site.Http.GetStringAsync("api/blog/getnextblogid"));
        var index = await site.Http.GetFromJsonAsync<List<Blog>>("api/blog/blogindex");
        // The index comes back in reverse order of insertion, so the post added second is listed
        // first.
        Assert.Equal(["Second", "First"], index!.Select(post => post.Heading));
        var first = await site.Http.GetFromJsonAsync<Blog>($"api/blog/blogdetails/{index[1].Id}");
        // The older post links forward to the newer row's Id, uses 0 for the missing previous
        // post, and returns its HTML body unchanged.
        Assert.Equal((index[0].Id, 0, "<p>First <b>body</b></p>"), (first!.NextBlogId, first.PreviousBlogId, first.Body));
        var second = await site.Http.GetFromJsonAsync<Blog>($"api/blog/blogdetails/{index[0].Id}");
        // The newer post mirrors this: 0 for next, and previous pointing to the older row.
        Assert.Equal((0, index[1].Id), (second!.NextBlogId, second.PreviousBlogId));
    }

    [Fact]
    public async Task ApiChecksTheEditPassword()
    {
        JoinPageToSite();
        // The comparison is case-sensitive: the same letters in a different case answer N.
        Assert.Equal("Y", await site.Http.GetStringAsync("api/blog/iscorrectpassword/s3cret"));
        Assert.Equal("N", await site.Http.GetStringAsync("api/blog/iscorrectpassword/S3CRET"));
    }

    [Fact]
    public async Task IndexAndDetailsPagesShowThePosts()
    {
        site.Sql("DELETE FROM BlogPosts");
        await Post("00000001", "Older");
        await Post("00000002", "Newer");
        var index = await site.Http.GetStringAsync("blogindex");
        // (?s) lets .* cross newlines, so the pattern checks order across the whole page: the
        // newer post's image, heading and sub-heading come before the older post's.
        Assert.Matches("(?s)/blogimages/00000002.png.*Newer.*Newer in short.*/blogdetails/(\\d+).*/blogimages/00000001.png.*Older in short", index);
        var ids = (await site.Http.GetFromJsonAsync<List<Blog>>("api/blog/blogindex"))!.Select(post => post.Id).ToList();

        var older = await site.Http.GetStringAsync($"blogdetails/{ids[1]}");
        Assert.Matches("(?s)Older.*/blogimages/00000001.png.*Older in short.*<p>Older <b>body</b></p>", older);
        Assert.Contains("href=\"/blogindex\"", older);
        Assert.Contains($"href=\"/blogdetails/{ids[0]}\"", older);
        // The oldest post has no previous post, so its page leaves that button out entirely.
        Assert.DoesNotContain("Previous Blog", older);
        var newer = await site.Http.GetStringAsync($"blogdetails/{ids[0]}");
        Assert.Contains($"href=\"/blogdetails/{ids[1]}\"", newer);
        Assert.DoesNotContain("Next Blog", newer);

        // An id with no row still renders the page shell with its back link and without neighbour
        // buttons.
        var missing = await site.Http.GetStringAsync("blogdetails/999");
        Assert.Contains("href=\"/blogindex\"", missing);
        Assert.DoesNotContain("Next Blog", missing);
    }

    private IRenderedComponent<BlogCreateUpload> FillBlogCreate(string password)
    {
        var form = page.Render<BlogCreateUpload>();
        // The file picker is excluded, so the boxes follow the form's field order; the save test
        // confirms that the first box is the stored Heading.
        var boxes = form.FindAll("input:not([type=file]), textarea");
        boxes[0].Change("Uploaded post");
        boxes[1].Change("With a picture");
        boxes[2].Change("<p>Picture post</p>");
        form.Find("input[type=password]").Change(password);
        return form;
    }

    [Fact]
    public void BlogCreateRefusesAWrongPasswordAMissingImageAndALargeImage()
    {
        JoinPageToSite();
        var form = FillBlogCreate("wrong");
        form.Find("form").Submit();
        form.WaitForAssertion(() => Assert.Contains("Invalid password", form.Markup));

        form = FillBlogCreate("s3cret");
        form.Find("form").Submit();
        form.WaitForAssertion(() => Assert.Contains("Please select an image file", form.Markup));

        // One byte over 2 * 1024 * 1024 fails the size check. The same form instance is reused, so
        // the password typed earlier still holds, and each submit clears the previous error first.
        form.FindComponent<InputFile>().UploadFiles(InputFileContent.CreateFromBinary(new byte[2 * 1024 * 1024 + 1], "large.png"));
        form.Find("form").Submit();
        form.WaitForAssertion(() => Assert.Contains("File size must be up to 2 MB", form.Markup));
    }

    [Fact]
    public async Task BlogCreateSavesTheImageAndThePost()
    {
        JoinPageToSite();
        var next = await site.Http.GetStringAsync("api/blog/getnextblogid");
        // Arbitrary bytes; the page copies the upload stream unchanged, so the served file must
        // equal this array.
        byte[] picture = [0x89, 0x50, 0x4E, 0x47, 1, 2, 3];
        // The upload page builds its image folder from the current directory, so pointing it at
        // the site root puts the written file under that site's wwwroot/blogimages.
        Environment.CurrentDirectory = site.Root;
        var form = FillBlogCreate("s3cret");
        form.FindComponent<InputFile>().UploadFiles(InputFileContent.CreateFromBinary(picture, "mine.png"));
        form.Find("form").Submit();
        // The page navigates to /blogindex only after the image is written and the post is saved.
        // Reaching it means both steps finished, and the longer timeout allows for the HTTP round
        // trips.
        form.WaitForAssertion(() => Assert.EndsWith("/blogindex", page.Services.GetRequiredService<NavigationManager>().Uri), TimeSpan.FromSeconds(10));

        // The saved name is the next id plus .png, whatever name the upload had.
        Assert.Equal(picture, await site.Http.GetByteArrayAsync($"blogimages/{next}.png"));
        var stored = (await site.Http.GetFromJsonAsync<List<Blog>>("api/blog/blogindex"))![0];
        Assert.Equal((next, next + ".png", "Uploaded post"), (stored.BlogId, stored.Image, stored.Heading));
        Assert.Contains($"/blogimages/{next}.png", await site.Http.GetStringAsync("blogindex"));
    }

    [Fact]
    public async Task CreateBlogShowsTheNextIdAndStoresWithTheRightPasswordOnly()
    {
        JoinPageToSite();
        var next = await site.Http.GetStringAsync("api/blog/getnextblogid");
        var form = page.Render<BlogCreate>();
        // The next id appears in the form only after the form loads it, so the assertion waits for
        // it.
        form.WaitForAssertion(() => Assert.Contains($"value=\"{next}\"", form.Markup));
        Assert.Contains($"value=\"{DateTime.Today:MM/dd/yyyy}\"", form.Markup);
        var boxes = form.FindAll("input, textarea");
        boxes[0].Change("Typed post");
        boxes[1].Change("Typed sub-heading");
        form.Find("input[type=password]").Change("wrong");
        form.Find("button.btn-primary").Click();
        // A wrong password produces this snackbar, and the index check below confirms that nothing
        // was stored.
        form.WaitForAssertion(() => Assert.Contains(page.Services.GetRequiredService<ISnackbar>().ShownSnackbars, bar => bar.Message == "Incorrect edit password"));
        Assert.DoesNotContain("Typed post", await site.Http.GetStringAsync("api/blog/blogindex"));

        Blog? stored = null;
        // The handler reads the index as soon as navigation happens, so stored becomes non-null
        // only after the form has saved and moved on. .Result blocks because an event handler of
        // this shape cannot be awaited.
        page.Services.GetRequiredService<NavigationManager>().LocationChanged += (_, _) => stored = site.Http.GetFromJsonAsync<List<Blog>>("api/blog/blogindex").Result!.First();
        form.Find("input[type=password]").Change("s3cret");
        form.Find("button.btn-primary").Click();
        form.WaitForAssertion(() => Assert.NotNull(stored), TimeSpan.FromSeconds(10));
        // After a successful save, this form navigates to the site root rather than to the blog
        // index.
        Assert.Equal(page.Services.GetRequiredService<NavigationManager>().BaseUri, page.Services.GetRequiredService<NavigationManager>().Uri);
        // The stored date is M/d/yyyy without leading zeros, unlike the prefilled MM/dd/yyyy. The
        // image name gets .jpg here, not the .png used by the upload page.
        Assert.Equal((next, DateTime.Today.ToString("M/d/yyyy"), "Typed post", "Typed sub-heading", next + ".jpg"), (stored!.BlogId, stored.BlogDate, stored.Heading, stored.SubHeading, stored.Image));
    }
}
