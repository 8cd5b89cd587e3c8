using System.Runtime.CompilerServices;

[assembly: InternalsVisibleTo("C1Flash.Tests")]
