-- Stand-in for the patch's Master League match conditions module
local m = { weather = nil, night = 0, season = 1 }
return m
