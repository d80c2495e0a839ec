/*
 * Client-side wrapper that calls BlogController's endpoints through the named "ApiClient" HTTP
 * client. It turns null JSON results into empty defaults for the list and detail calls. The client
 * is created once in the constructor and reused for the service's lifetime.
 */
using HomePage.Models;
using HomePage.Utilities;
using Microsoft.AspNetCore.Components;
using System.Net.Http.Headers;

namespace HomePage.Services
{
    public class BlogService : IBlogService
    {
        private readonly IHttpClientFactory _IHttpClientFactory;
        private readonly HttpClient _HttpClient;

        public BlogService(IHttpClientFactory httpClientfactory)
        {
            _IHttpClientFactory = httpClientfactory;
            _HttpClient = _IHttpClientFactory.CreateClient("ApiClient");
        }

        public async Task<IEnumerable<Blog>> BlogIndex()
        {
            var Blog = await _HttpClient.GetFromJsonAsync<List<Blog>>($"api/blog/blogindex");
            // A null body becomes an empty list, so callers can enumerate without checking.
            return Blog ?? new List<Blog>();
        }

        public async Task<Blog> BlogDetails(int id)
        {
            var Blog = await _HttpClient.GetFromJsonAsync<Blog>($"api/blog/blogdetails/{id}");
            // A null body becomes a new Blog rather than null, so callers cannot tell "not found"
            // from a default instance by nullness.
            return Blog ?? new Blog();
        }

        public async Task<Blog?> BlogCreate(Blog _Blog)
        {
            Blog? Blog = await _HttpClient.PostJsonAsync<Blog>($"api/blog/blogcreate", _Blog);
            return Blog;
        }

        public async Task<string> GetNextBlogId()
        {
            // GetStringAsync throws HttpRequestException on a non-success status instead of
            // returning text.
            string blogId = await _HttpClient.GetStringAsync($"api/blog/getnextblogid");
            return blogId;
        }

        public async Task<string> IsCorrectPassword(string password)
        {
            // The password is escaped so characters like '/' or '?' stay inside the single route
            // segment. Null is sent as an empty string.
            string passwordMatch = await _HttpClient.GetStringAsync($"api/blog/iscorrectpassword/" + Uri.EscapeDataString(password ?? string.Empty));
            return passwordMatch;
        }
    }
}
