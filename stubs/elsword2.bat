#!/bin/sh
# Stand-in for the game's own Lua encrypt tool, which is not rebuilt here:
# passes file.sav through unchanged as file.out, in the folder the program runs in.
cp file.sav file.out
