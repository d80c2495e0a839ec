using System.Net.Http.Json;

namespace HomePage.Utilities
{
    public static class HttpClientExtensions
    {
        /// <summary>Posts the body as JSON and reads the answer back as T.</summary>
        public static async Task<T?> PostJsonAsync<T>(this HttpClient httpClient, string requestUri, object body)
        {
            var response = await httpClient.PostAsJsonAsync(requestUri, body);
            return await response.Content.ReadFromJsonAsync<T>();
        }
    }
}
