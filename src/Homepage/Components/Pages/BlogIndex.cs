/*
 * Routable page that loads blog posts from the blog service once during initialization and renders
 * each one as a BlogComponent inside a responsive grid, building the render tree by hand.
 */
using HomePage.Models;
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages;

[Route("/blogindex")]
public class BlogIndex : ComponentBase
{
    [Inject] IBlogService _IBlogService { get; set; } = default!;
    [Inject] NavigationManager NavManager { get; set; }
    [Inject] ISnackbar _ISnackbar { get; set; }
    [Inject] IDialogService MudDialogService { get; set; }

    /// <summary>
    /// Starts empty so the first render, which can happen before the awaited load completes, draws
    /// an empty grid instead of failing on null.
    /// </summary>
    private IEnumerable<Blog> _blogs = new List<Blog>();

    protected override async Task OnInitializedAsync()
    {
        _blogs = await _IBlogService.BlogIndex();
    }

    protected override void BuildRenderTree(RenderTreeBuilder builder)
    {
        builder.OpenElement(0, "div");
        builder.AddAttribute(1, "class", "container max-w-7xl mx-auto px-4 py-16");
        builder.OpenElement(2, "div");
        builder.AddAttribute(3, "class", "grid grid-cols-1 md:grid-cols-2 xl:grid-cols-3 gap-12");
        foreach (var post in _blogs)
        {
            // Sequence numbers 4 and 5 repeat on every iteration because they identify code
            // positions, not items; posts are matched by order when re-rendering.
            builder.OpenComponent<BlogComponent>(4);
            builder.AddComponentParameter(5, "_Post", post);
            builder.CloseComponent();
        }
        builder.CloseElement();
        builder.CloseElement();
    }
}
