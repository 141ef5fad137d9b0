# Test line started by tests/run.sh: each line it gets comes back unchanged, a second later.
# With an argument, only the lines that begin with it come back, and the rest get no answer.
while IFS= read -r riga; do case $riga in "${1:-}"*) sleep 1; printf '%s\n' "$riga";; esac; done
