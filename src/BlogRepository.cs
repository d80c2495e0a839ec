/*
 * Reads and writes blog posts in the BlogPosts and BlogPassword tables through Dapper. Each method
 * opens its own connection from DapperContext and disposes it when the method returns. Dapper maps
 * columns onto Blog by name, so aliases such as NextBlogId must match Blog properties.
 */
using Dapper;
using HomePage.DbContext;
using HomePage.Models;
using HomePage.Repositories;
using System.Data;

public class BlogRepository : IBlogRepository
{
    private readonly DapperContext _DapperContext;

    public BlogRepository(DapperContext dappercontext)
    {
        _DapperContext = dappercontext;
    }
    public async Task<List<Blog>> BlogIndex()
    {
        // Posts come newest first, highest Id at the top. Body is not selected, so listed posts
        // carry no body text.
        var sql = @"SELECT Id,BlogId,BlogDate,Heading,SubHeading,Image FROM BlogPosts
        ORDER BY id DESC";
        using IDbConnection connection = _DapperContext.CreateConnection();

        var res = await connection.QueryAsync<Blog>(sql);

        return res.ToList();
    }

    public async Task<Blog> BlogDetails(int id)
    {
        // The two subqueries find the neighbouring Ids and fall back to 0 at either end; with Ids
        // 3, 5 and 9, post 5 gets NextBlogId 9 and PreviousBlogId 3, while post 9 gets NextBlogId
        // 0.
        var sql = @"SELECT B.Id, B.BlogId, B.BlogDate, B.Heading, B.Subheading, B.Body, B.Image,
        COALESCE((SELECT Id FROM BlogPosts WHERE Id > B.Id ORDER BY Id ASC LIMIT 1), 0) AS NextBlogId,
        COALESCE((SELECT Id FROM BlogPosts WHERE Id < B.Id ORDER BY Id DESC LIMIT 1), 0) AS PreviousBlogId
        FROM BlogPosts B
        WHERE B.Id = @Id";

        using IDbConnection connection = _DapperContext.CreateConnection();

        // Yields null when no post has this Id.
        var result = await connection.QuerySingleOrDefaultAsync<Blog>(sql, new { Id = id });

        return result;
    }

    public async Task<string> GetNextBlogId()
    {
        var sql = @"SELECT MAX(BlogId) FROM BlogPosts";

        using IDbConnection connection = _DapperContext.CreateConnection();
        // MAX is null on an empty table, which gives "00000001"; otherwise a stored "00000007"
        // parses to 7 and returns "00000008". The eight-digit padding keeps the text MAX in
        // numeric order.
        var maxBlogId = await connection.QueryFirstOrDefaultAsync<string>(sql);
        var nextBlogId = maxBlogId == null ? 1 : int.Parse(maxBlogId) + 1;
        return nextBlogId.ToString("D8");
    }

    public async Task<string> IsCorrectPassword(string password)
    {
        var sql = @"SELECT IIF(PassWord = @password,'Y','N') AS IsCorrectPassword
        FROM BlogPassword ";

        using IDbConnection connection = _DapperContext.CreateConnection();

        var isCorrectPassword = await connection.QuerySingleOrDefaultAsync<string>(sql, new { password });

        // When BlogPassword has no row the query yields null, which is reported as "N".
        return isCorrectPassword ?? "N";
    }

    public void BlogCreate(Blog blogPost)
    {
        var sql = @"INSERT INTO BlogPosts (BlogId, BlogDate, Heading, SubHeading,Body,Image,Footer)
        VALUES (@BlogId, @BlogDate, @Heading, @SubHeading,@Body,@Image,@Footer)";

        using IDbConnection connection = _DapperContext.CreateConnection();

        connection.Execute(sql, blogPost);
    }
}
