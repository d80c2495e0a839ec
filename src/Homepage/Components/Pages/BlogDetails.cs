/*
 * Shows one blog post, loaded by its numeric id from the blog service, with a back link to
 * /blogindex, the heading, the image from /blogimages, the subheading and the body. Where the post
 * has neighbours, it adds links to the previous and next posts. The render tree is built by hand,
 * so each element's sequence number is fixed in code. AddLinkButton adds each button inside a
 * region of its own, so the caller needs only one sequence number per button.
 */
using HomePage.Models;
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages;

[Route("/blogdetails/{id:int}")]
public class BlogDetails : ComponentBase
{
    /// <summary>
    /// SVG path markup handed to MudButton as StartIcon or EndIcon; the back arrow serves both Back
    /// and Previous Blog.
    /// </summary>
    private const string BackIcon = "<path d=\"M0 0h24v24H0z\" fill=\"none\"/><path d=\"M20 11H7.83l5.59-5.59L12 4l-8 8 8 8 1.41-1.41L7.83 13H20v-2z\"/>";
    private const string ForwardIcon = "<path d=\"M0 0h24v24H0z\" fill=\"none\"/><path d=\"M12 4l-1.41 1.41L16.17 11H4v2h12.17l-5.58 5.59L12 20l8-8z\"/>";

    [Inject] IBlogService _IBlogService { get; set; } = default!;
    [Inject] NavigationManager NavManager { get; set; }
    [Inject] ISnackbar _ISnackbar { get; set; }
    [Inject] IDialogService MudDialogService { get; set; }

    [Parameter]
    public int id { get; set; }

    /// <summary>
    /// Starts as an empty Blog so a render that happens before the post has loaded finds an object
    /// with empty fields.
    /// </summary>
    public Blog _blog = new Blog();

    protected override async Task OnParametersSetAsync()
    {
        // Runs on every parameter change, so moving between posts on this same route reloads the
        // post; the route takes numeric ids only, so another id is not found.
        _blog = await _IBlogService.BlogDetails(id);
    }

    protected override void BuildRenderTree(RenderTreeBuilder builder)
    {
        builder.OpenElement(0, "div");
        builder.AddAttribute(1, "class", "bg-gray-100");
        builder.OpenElement(2, "div");
        builder.AddAttribute(3, "class", "max-w-5xl mx-auto p-4 md:p-6");

        builder.OpenElement(4, "div");
        builder.AddAttribute(5, "class", "mb-4");
        AddLinkButton(builder, 6, "/blogindex", "StartIcon", BackIcon, "Back");
        builder.CloseElement();

        builder.OpenElement(7, "h1");
        builder.AddAttribute(8, "class", "text-3xl md:text-4xl font-bold text-gray-800 mb-4 text-center");
        builder.AddContent(9, _blog.Heading);
        builder.CloseElement();

        builder.OpenElement(10, "div");
        builder.AddAttribute(11, "class", "overflow-hidden rounded-lg shadow-lg mb-6");
        builder.OpenElement(12, "img");
        builder.AddAttribute(13, "src", "/blogimages/" + _blog.Image);
        builder.AddAttribute(14, "alt", "Blog Image");
        builder.AddAttribute(15, "class", "w-full h-auto");
        builder.CloseElement();
        builder.CloseElement();

        builder.OpenElement(16, "h2");
        builder.AddAttribute(17, "class", "text-xl md:text-2xl font-semibold text-gray-800 mb-4");
        builder.AddContent(18, _blog.SubHeading);
        builder.CloseElement();

        builder.OpenElement(19, "div");
        builder.AddAttribute(20, "class", "text-gray-800 leading-6 md:leading-7 space-y-4");
        // MarkupString puts Body into the page as HTML without escaping, unlike Heading and
        // SubHeading, which AddContent renders as plain text.
        builder.AddContent(21, new MarkupString(_blog.Body));
        builder.CloseElement();

        builder.OpenElement(22, "div");
        builder.AddAttribute(23, "class", "flex justify-between mt-6");
        // A neighbour id of 0 means there is none, so that button is left out; each button keeps
        // its own sequence number (24, 25), so the diff still pairs it with itself when the other
        // is missing.
        if (_blog.PreviousBlogId != 0)
        {
            AddLinkButton(builder, 24, $"/blogdetails/{_blog.PreviousBlogId}", "StartIcon", BackIcon, "Previous Blog");
        }
        if (_blog.NextBlogId != 0)
        {
            AddLinkButton(builder, 25, $"/blogdetails/{_blog.NextBlogId}", "EndIcon", ForwardIcon, "Next Blog");
        }
        builder.CloseElement();

        builder.CloseElement();
        builder.CloseElement();
    }

    private static void AddLinkButton(RenderTreeBuilder builder, int sequence, string href, string iconParameter, string icon, string text)
    {
        // The region opens a new sequence scope, so the inner numbers 0 to 6 repeat safely across
        // calls; iconParameter chooses which MudButton parameter, StartIcon or EndIcon, receives
        // the icon.
        builder.OpenRegion(sequence);
        builder.OpenComponent<MudButton>(0);
        builder.AddComponentParameter(1, "Href", href);
        builder.AddComponentParameter(2, "Variant", Variant.Filled);
        builder.AddComponentParameter(3, "Color", Color.Primary);
        builder.AddComponentParameter(4, iconParameter, icon);
        builder.AddComponentParameter(5, "Size", Size.Large);
        builder.AddComponentParameter(6, "ChildContent", new RenderFragment(content => content.AddContent(0, text)));
        builder.CloseComponent();
        builder.CloseRegion();
    }
}
