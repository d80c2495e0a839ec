namespace HomePage.Models
{
    /// <summary>
    /// A blog post as BlogPosts stores it. Password is the edit password typed with a new post;
    /// NextBlogId and PreviousBlogId are the Ids of its neighbours, 0 where there is none.
    /// </summary>
    public class Blog
    {
        public int Id { get; set; }
        public string? BlogId { get; set; }
        public string? BlogDate { get; set; }
        public string? Heading { get; set; }
        public string? SubHeading { get; set; }
        public string? Body { get; set; }
        public string? Image { get; set; }
        public string? Footer { get; set; }
        public string? Password { get; set; }
        public int NextBlogId { get; set; }
        public int PreviousBlogId { get; set; }
    }
}
