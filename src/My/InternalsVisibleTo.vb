' The tests (tests/DalviNia.Tests) reach the default instances (My.MyProject.Forms), which are Friend.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("DalviNia.Tests")>
