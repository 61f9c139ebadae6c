#!/bin/sh
# Stand-in for Windows' COMMAND.COM: opens a shell in a terminal window titled COMMAND.COM.
xterm -T COMMAND.COM -e "${SHELL:-/bin/sh}" &
