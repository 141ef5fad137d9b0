# Test line started by tests/run.sh: each line it gets comes back unchanged, a second later.
while IFS= read -r riga; do sleep 1; printf '%s\n' "$riga"; done
