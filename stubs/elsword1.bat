#!/bin/sh
# Stand-in for the game's own Lua decrypt tool, which is not rebuilt here:
# passes file.lua through unchanged as file.txt, in the folder the program runs in.
cp file.lua file.txt
