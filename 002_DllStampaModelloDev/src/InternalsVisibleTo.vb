' Lets the tests reach the Friend helpers of BasCostanti that the printed pages rest on.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CU2024.Tests")>
